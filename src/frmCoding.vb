''' <summary>
''' Edits the text that becomes the content of a QR code control, coloring prefixes, keywords,
''' operators and comment marks as the user types. Two buttons first turn every line break into CRLF
''' and then copy the text out. One sends it to a preview dialog and leaves this form open. The
''' other sends it to the main form's control and closes this form. A third button clears the box
''' and closes the form. Highlighting rescans the whole text after every change.
''' </summary>
Public Class frmCoding

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim sText As String = RichTextBox1.Text
        ' Collapsing CRLF to LF first and then expanding each LF turns both lone LFs and existing
        ' CRLFs into exactly one CRLF, so "a\r\nb\nc" becomes "a\r\nb\r\nc" without doubling the
        ' existing pair.
        sText = Replace(Replace(sText, Chr(13) & Chr(10), Chr(10)), Chr(10), vbCrLf)
        frmCodingTest.QrCodeImgControl1.Text = sText
        ' ShowDialog blocks until the preview is closed, and this editor stays open afterwards.
        frmCodingTest.ShowDialog()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim sText As String = RichTextBox1.Text
        sText = Replace(Replace(sText, Chr(13) & Chr(10), Chr(10)), Chr(10), vbCrLf)
        ' Writes to the main form's default instance and does not open the preview dialog.
        Form1.QrCodeImgControl1.Text = sText
        Me.Close()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        RichTextBox1.Text = ""
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Matching is case-insensitive and substring-based, so "in" also colors part of "begin" or
        ' "print". Where matches overlap, later passes overwrite the colors of earlier ones.
        Dim sKeywords() As String = {"alias", "and", "begin", "break", "case", "catch", "class", "def", "do", "elsif", "else", "fail", "ensure", "for", "end", "if", "in", "module", "next", "not", "or", "raise", "redo", "rescue", "retry", "return", "then", "throw", "super", "unless", "undef", "until", "when", "while", "yield", "BEGIN", "END", "Defined?", "nil", "self", "True", "False", "mailto", "a href", "strong", "meta charset", "title", "head", "body", "html", "h1", "h2", "h3", "h4", "h5", "h6", "br", "hr", "em", "sup", "del", "ins", "small", "target", "font", "style", "li", "ul", "ol", "div id", "div class", "span id", "span class", "adr", "agent", "anniversary", "bday", "caladruri", "caluri", "categories", "class", "clientpidmap", "email", "fburl", "fn", "gender", "geo", "impp", "key", "kind", "label", "lang", "logo", "mailer", "member", "n", "name", "nickname", "note", "org", "photo", "proid", "profile", "related", "rev", "role", "sort-string", "sound", "source", "tel", "tz", "uid", "url", "version", "xml", "birthplace", "deathdate", "deathplace", "expertise", "hobby", "impp", "interest", "org-directory", "__FILE__", "__LINE__"}
        Dim sOperators() As String = {"=", "==", "+", "-", "*", "/", ">", "<", "||", ":"}
        Dim sCommentMarks() As String = {"=begin", "=end", "#", "<!--", "-->"}

        Dim sVariablePrefixes() As String = {"@", "@@", "$"}

        If RichTextBox1.Text.Length > 0 Then
            Dim sWord As String
            ' Select moves the caret and selects the match, so its position is saved here and restored
            ' at the end with nothing selected.
            Dim nPosition As Integer = RichTextBox1.SelectionStart
            ' Resetting everything to white first removes colors left over from text that no
            ' longer matches.
            RichTextBox1.Select(0, RichTextBox1.Text.Length)
            RichTextBox1.SelectionColor = Color.White
            RichTextBox1.DeselectAll()

            For Each sWord In sVariablePrefixes
                Dim i As Integer = 0
                ' The search index advances by only one after each hit, so overlapping matches are
                ' all found. For "@@x", the "@" prefix colors positions 0 and 1.
                While (RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i) >= 0)
                    i = RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i)
                    RichTextBox1.Select(i, sWord.Length)
                    RichTextBox1.SelectionColor = Color.Red
                    i += 1
                End While
            Next

            For Each sWord In sKeywords
                Dim i As Integer = 0
                While (RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i) >= 0)
                    i = RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i)
                    RichTextBox1.Select(i, sWord.Length)
                    RichTextBox1.SelectionColor = Color.Green
                    i += 1
                End While
            Next

            For Each sWord In sOperators
                Dim i As Integer = 0
                While (RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i) >= 0)
                    i = RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i)
                    RichTextBox1.Select(i, sWord.Length)
                    RichTextBox1.SelectionColor = Color.Yellow
                    i += 1
                End While
            Next


            ' Comment marks run last, so their green overrides earlier colors. For example, the
            ' "=" in "=begin" is colored yellow by the operator pass and then turns green here.
            For Each sWord In sCommentMarks
                Dim i As Integer = 0
                While (RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i) >= 0)
                    i = RichTextBox1.Text.ToUpper.IndexOf(sWord.ToUpper, i)
                    RichTextBox1.Select(i, sWord.Length)
                    RichTextBox1.SelectionColor = Color.Green
                    i += 1
                End While
            Next


            ' A zero-length selection puts the caret back where it was, with nothing left
            ' highlighted.
            RichTextBox1.Select(nPosition, 0)
        End If

    End Sub

    Private Sub frmCoding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
