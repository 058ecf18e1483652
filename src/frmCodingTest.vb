''' <summary>
''' Preview dialog whose QrCodeImgControl1 receives text from the editor form.
''' </summary>
Public Class frmCodingTest

End Class
