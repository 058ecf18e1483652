Partial Class Form1
    Inherits Global.DevComponents.DotNetBar.OfficeForm

End Class
