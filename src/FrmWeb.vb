' Code half of the browser window, adding nothing to the designer-built WebBrowser1 control.
Imports SumWillClassLibrary

Public Class FrmWeb

End Class
