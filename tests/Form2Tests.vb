''' <summary>
''' Opens the about window, looks up its labels and rich text box by control name, and checks the
''' title, version line, read-only license text, nine-pixel gaps between the stacked controls, equal
''' side margins on the text box, and a 16-pixel-wide icon.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub AboutWindowIsFilledAndLaidOut()
        Using form As New GUIllery_DL.Form2()
            ' Showing the form raises its Load event, so text and layout set there are in place
            ' before the assertions read them.
            form.Show()
            Dim label1 As Control = form.Controls("Label1")
            Dim textBox As RichTextBox = form.Controls("RichTextBox1")
            Dim label2 As Control = form.Controls("Label2")

            Assert.Equal("About GUIllery-DL", form.Text)
            Assert.Equal("GUIllery-DL v.2022.12.17 - Beta", label1.Text)
            Assert.True(textBox.ReadOnly)
            Assert.StartsWith("GUIllery-DL is free and open source GUI", textBox.Text)
            Assert.Contains("By using this program, you agree to all licenses!", textBox.Text)
            Assert.Equal(label1.Bottom + 9, textBox.Top)
            ' The text box's left margin must equal its right margin, so it sits centered in the
            ' client area.
            Assert.Equal(textBox.Left, form.ClientSize.Width - textBox.Right)
            Assert.Equal(textBox.Bottom + 9, label2.Top)
            Assert.Equal(16, form.Icon.Width)
        End Using
    End Sub
End Class
