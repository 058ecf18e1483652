Partial Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

End Class
