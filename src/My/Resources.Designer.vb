Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("QRcode.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NewUpdate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NewUpdate"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sauber() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sauber"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SettOK() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SettOK"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Zwischenablage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Zwischenablage"), System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Die Währungscodes, einer je Zeile.
        '''</summary>
        Friend ReadOnly Property Waehrungen() As String
            Get
                Return ResourceManager.GetString("Waehrungen")
            End Get
        End Property
    End Module
End Namespace
