' Adds to Form1 a nested Geocode type that keeps one longitude and latitude pair as plain strings.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports Gma.QrCodeNet.Encoding
Imports System.Security
Imports System.Drawing.Text


Partial Public Class Form1
    Inherits OfficeForm

    Public Class Geocode
        Public Longitude As String
        Public Latitude As String
    End Class

End Class
