' One short test a job (../shared/JOBS.md), through the program's own classes.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class JobTests

    ''' <summary>
    ''' Checks the start-up state, then creates the main form the way a normal start does, but
    ''' without running the message loop.
    ''' </summary>
    <Test>
    Public Sub StartUpOpensTitledFrmWebAndRegistersNothing()
        StringAssert.EndsWith("user.config", UserConfig_FilePath)
        Assert.AreEqual(My.Application.Info.Title, MeTitle)
        Assert.IsFalse(DalvaBexTrue)
        Assert.IsFalse(SoftRegTrue)
        ' OnCreateMainForm, MainForm and ShutdownStyle are non-public instance members of the
        ' application object, so only reflection with these flags reaches them.
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim app As Object = My.Application
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        ' AreSame requires the default FrmWeb instance itself, not merely another FrmWeb.
        Assert.AreSame(My.Forms.FrmWeb, app.GetType().GetProperty("MainForm", flags).GetValue(app))
        Assert.AreEqual(MeTitle, My.Forms.FrmWeb.Text)
        Assert.AreEqual(ApplicationServices.ShutdownMode.AfterMainFormCloses, app.GetType().GetProperty("ShutdownStyle", flags).GetValue(app))
        Assert.IsTrue(My.Application.SaveMySettingsOnExit)
    End Sub

    <Test>
    Public Sub BrowserWindowIsFilledByWebBrowser1()
        Using form As New FrmWeb
            ' The form is shown first so layout has run before the browser's bounds are compared
            ' with the client area.
            form.Show()
            Assert.AreSame(form, form.WebBrowser1.Parent)
            Assert.AreEqual(form.ClientRectangle, form.WebBrowser1.Bounds)
        End Using
    End Sub

    <Test>
    Public Sub ProgressWindowShowsValueSetByCaller()
        Using form As New ProcessBar
            form.Show()
            ' The value is set directly and read back, with no clamping or rounding expected.
            form.ProgressBar1.Value = 40
            Assert.AreEqual(40, form.ProgressBar1.Value)
            Assert.AreEqual(form.ClientRectangle, form.ProgressBar1.Bounds)
        End Using
    End Sub

    <Test>
    Public Sub PrivilegeExceptionIsCaughtWithDefaultOrGivenMessage()
        Dim ex As Exception = Assert.Catch(Sub() Throw New PrivilegeException())
        Assert.IsInstanceOf(Of PrivilegeException)(ex)
        ' With no message given, the default text, which names the exception type, is expected.
        StringAssert.Contains("PrivilegeException", ex.Message)
        ex = Assert.Catch(Sub() Throw New PrivilegeException("text"))
        Assert.AreEqual("text", ex.Message)
    End Sub

    <Test>
    Public Sub EveryResourceBitmapLoads()
        Dim loaded As Integer = 0
        ' Resource bitmaps are static non-public properties, and only those typed Bitmap are
        ' counted.
        For Each p In GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            If p.PropertyType Is GetType(Bitmap) Then
                ' The property name is the failure message, so a missing resource is named.
                Assert.IsNotNull(p.GetValue(Nothing), p.Name)
                loaded += 1
            End If
        Next
        ' The count must equal the number of bitmap resources exactly, so adding or removing one
        ' means changing this number.
        Assert.AreEqual(20, loaded)
    End Sub

End Class
