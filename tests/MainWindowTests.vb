<Collection("App")>
Public Class MainWindowTests

    <Fact>
    Public Sub TypedTextIsEncoded()
        Dim decoded = Run(Function()
                              Main.TextBoxX1.Text = "Hallo Welt"
                              Return Decode(Main.QrCodeImgControl1.Image)
                          End Function)
        Assert.Equal("Hallo Welt", decoded)
    End Sub

End Class
