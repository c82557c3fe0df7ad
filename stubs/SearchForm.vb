' Stand-in for the DevExpress rich editor's search form, which RichEditControl.ShowSearchForm opens:
' a text to find, a replacement, one button that selects the next match in the editor and one
' that replaces every match in the editor's text.
Namespace XtraRichEdit
    Public Class SearchForm
        Inherits Form
        Private ReadOnly Editor As RichEditControl
        Private ReadOnly FindTextBox As New TextBox With {.Location = New Point(110, 10), .Width = 180}
        Private ReadOnly ReplaceTextBox As New TextBox With {.Location = New Point(110, 40), .Width = 180}

        Public Sub New(editor As RichEditControl)
            Me.Editor = editor
            Text = "Buscar y Reemplazar"
            ClientSize = New Size(300, 110)
            Dim findButton As New Button With {.Text = "Buscar siguiente", .Location = New Point(10, 75), .Width = 130}
            Dim replaceButton As New Button With {.Text = "Reemplazar todo", .Location = New Point(160, 75), .Width = 130}
            AddHandler findButton.Click, AddressOf FindNext
            AddHandler replaceButton.Click, AddressOf ReplaceAll
            Controls.AddRange({New Label With {.Text = "Buscar:", .Location = New Point(10, 13), .AutoSize = True}, FindTextBox,
                               New Label With {.Text = "Reemplazar con:", .Location = New Point(10, 43), .AutoSize = True}, ReplaceTextBox,
                               findButton, replaceButton})
        End Sub

        ' Selects the next match after the selection, starting over from the top when there is none.
        Private Sub FindNext(sender As Object, e As EventArgs)
            Dim found = Editor.Text.IndexOf(FindTextBox.Text, Editor.SelectionStart + Editor.SelectionLength, StringComparison.Ordinal)
            If found < 0 Then found = Editor.Text.IndexOf(FindTextBox.Text, StringComparison.Ordinal)
            If found >= 0 Then
                Editor.Select(found, FindTextBox.Text.Length)
                Editor.ScrollToCaret()
            End If
        End Sub

        Private Sub ReplaceAll(sender As Object, e As EventArgs)
            If FindTextBox.Text <> "" Then Editor.Text = Editor.Text.Replace(FindTextBox.Text, ReplaceTextBox.Text)
        End Sub
    End Class
End Namespace
