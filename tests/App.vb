Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, through its own Main, on a thread of its own, with the stand-in
''' servers that tests/run starts as the start command does; the tests reach its forms on that thread.
''' </summary>
Public Module App

    ''' <summary>The folders of the update server's files and of the mails it takes, from tests/run.</summary>
    Public ReadOnly UpdateFolder As String = Environment.GetEnvironmentVariable("QR_UPDATE_DIR")
    Public ReadOnly MailFolder As String = Environment.GetEnvironmentVariable("QR_MAIL_DIR")
    Private ReadOnly Started As Form1 = Start()

    Private Function Start() As Form1
        Dim shown As Form1 = Nothing
        Dim started As New ManualResetEvent(False)
        ' Everything of Windows Forms happens on the program's thread, which also finds Form1 once
        ' Form1_Load has ended with Lizenzpruefung, which puts the version into the title.
        Dim ui As New Thread(Sub()
                                 Dim watch As New System.Windows.Forms.Timer With {.Interval = 200}
                                 AddHandler watch.Tick, Sub()
                                                            shown = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Text.StartsWith("QR-Code Creator V"))
                                                            If shown Is Nothing Then Return
                                                            watch.Dispose()
                                                            started.Set()
                                                        End Sub
                                 watch.Start()
                                 QRcode.My.MyApplication.Main(New String() {})
                             End Sub) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        If Not started.WaitOne(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("Form1 did not start")
        Return shown
    End Function

    ''' <summary>The program's settings.</summary>
    Friend Function Settings() As Global.QRcode.My.MySettings
        Return Global.QRcode.My.Settings
    End Function

    ''' <summary>Closes the main window, which ends the program as its exit does.</summary>
    Public Sub Shutdown()
        ' The dialogs the tests opened are disposed here, on the program's thread; left to the
        ' finalizer, Mono would lay out their owner from that thread.
        Run(Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Started).ToList()
                    dialog.Dispose()
                Next
                Started.Close()
            End Sub)
    End Sub

    ''' <summary>The main window, as My.Application created it.</summary>
    Public ReadOnly Property Main As Form1
        Get
            Return Started
        End Get
    End Property

    ''' <summary>Runs the code on the program's thread.</summary>
    Public Function Run(Of T)(code As Func(Of T)) As T
        Return CType(Started.Invoke(code), T)
    End Function

    Public Sub Run(code As Action)
        Started.Invoke(code)
    End Sub

    ''' <summary>
    ''' Runs the code on the program's thread while a timer hands each form that opens meanwhile to
    ''' answer, which closes it; returns the titles and texts of those forms.
    ''' </summary>
    Public Function Answering(code As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim failures As New List(Of Exception)
        Run(Sub()
                Dim before = Application.OpenForms.Cast(Of Form)().ToList()
                Dim answered As New Dictionary(Of Form, DateTime)
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
                AddHandler timer.Tick, Sub()
                                           For Each opened In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                               If Not opened.Visible Then Continue For
                                               If answered.ContainsKey(opened) Then
                                                   ' A form that its answer left open is closed, so no test waits forever.
                                                   If DateTime.Now - answered(opened) > TimeSpan.FromSeconds(5) Then opened.Close()
                                                   Continue For
                                               End If
                                               answered(opened) = DateTime.Now
                                               seen.Add(opened.Text & ": " & AllText(opened))
                                               ' Answered after the tick, so the timer also serves the forms the answer opens.
                                               Started.BeginInvoke(Sub()
                                                                       Try
                                                                           If answer IsNot Nothing Then answer(opened) Else opened.Close()
                                                                       Catch ex As Exception
                                                                           failures.Add(ex)
                                                                           opened.Close()
                                                                       End Try
                                                                   End Sub)
                                           Next
                                       End Sub
                timer.Start()
                Try
                    code()
                Finally
                    timer.Dispose()
                    ' Disposed here, on the program's thread: Mono's finalizer would dispose them from
                    ' its own thread, which Windows Forms and GDI+ do not bear.
                    For Each dialog In answered.Keys
                        dialog.Dispose()
                    Next
                End Try
            End Sub)
        If failures.Any() Then Throw New Exception("An answer failed: " & failures(0).Message, failures(0))
        Return seen
    End Function

    Private Function AllText(control As Control) As String
        Return String.Join(" ", control.Controls.Cast(Of Control)().Select(Function(c) c.Text & " " & AllText(c)))
    End Function

    ''' <summary>Waits on the program's thread, letting it work, until done holds or the time is up.</summary>
    Public Function WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do
            If Run(done) Then Return True
            Thread.Sleep(100)
        Loop Until DateTime.Now > deadline
        Return False
    End Function

    ''' <summary>Clicks the button of a dialog whose text, without its access key, is text.</summary>
    Public Sub Press(dialog As Control, text As String)
        AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>Answers a file dialog with the file name and its Open or Save button.</summary>
    Public Sub ChooseFile(dialog As Form, fileName As String)
        AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        Press(dialog, If(AllControls(dialog).OfType(Of Button)().Any(Function(b) b.Text = "Open"), "Open", "Save"))
    End Sub

    ''' <summary>The texts of the toasts that Form1 shows now.</summary>
    Public Function Toasts() As List(Of String)
        Return Run(Function() Started.Controls.OfType(Of Label)().Select(Function(l) l.Text).ToList())
    End Function

    ''' <summary>Reads the QR code of an image.</summary>
    Public Function Decode(image As Image) As String
        Using copy As New Bitmap(image)
            Dim result = New ZXing.BarcodeReader().Decode(copy)
            Return If(result Is Nothing, Nothing, result.Text)
        End Using
    End Function

    ''' <summary>Clicks the menu, bar or pane entry that shows the item, as a user does.</summary>
    Public Sub Click(item As DevComponents.DotNetBar.BaseItem, Optional form As Form = Nothing)
        ToolItemOf(item, form).PerformClick()
    End Sub

    ''' <summary>The menu, bar or pane entry that shows the item, in the main window or the given form.</summary>
    Public Function ToolItemOf(item As DevComponents.DotNetBar.BaseItem, Optional form As Form = Nothing) As ToolStripItem
        Return If(form, Started).Controls.Cast(Of Control)().SelectMany(AddressOf AllControls).OfType(Of ToolStrip)().
            SelectMany(Function(s) AllItems(s.Items)).First(Function(i) i.Tag Is item)
    End Function

    Public Function AllControls(control As Control) As IEnumerable(Of Control)
        Return {control}.Concat(control.Controls.Cast(Of Control)().SelectMany(AddressOf AllControls))
    End Function

    Private Function AllItems(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem,
            AllItems(CType(i, ToolStripDropDownItem).DropDownItems), Enumerable.Empty(Of ToolStripItem)())))
    End Function

End Module

''' <summary>Shares the running program among the test classes and ends it after them.</summary>
Public Class AppFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Shutdown()
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
