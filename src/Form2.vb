''' <summary>
''' Sets up the About window when it loads: a fixed-size, non-maximizable dark window centered on
''' screen. It stacks three controls top to bottom: a green title label, a borderless read-only rich
''' text box with the license and third-party notes, and a light credit label. Each control's
''' position is computed from the ones above it, so the steps must run in this order.
''' </summary>
Public Class Form2

    'About

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The outer size is fixed, and the FixedSingle border with no maximize box keeps the user
        ' from resizing it, so the positions computed below stay valid.
        Me.Width = 530
        Me.Height = 230

        Me.Text = "About GUIllery-DL"
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.BackColor = Color.FromArgb(52, 73, 94)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.CenterToScreen()

        Label1.Text = "GUIllery-DL v.2022.12.17 - Beta"

        Label1.Left = 12
        Label1.Top = 9
        Label1.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        Label1.ForeColor = Color.FromArgb(46, 204, 113)

        ' The font is assigned above before Label1.Height is read here. This leaves a gap under
        ' the label equal to its top margin: with Top 9 and a height of 20, the box starts at
        ' 9*2+20 = 38.
        RichTextBox1.Top = Label1.Top * 2 + Label1.Height
        RichTextBox1.BorderStyle = BorderStyle.None
        RichTextBox1.Left = Label1.Left
        ' This gives equal 12-pixel margins on both sides, so the width is the client width minus
        ' 24.
        RichTextBox1.Width = ClientSize.Width - Label1.Left * 2

        RichTextBox1.Text = "GUIllery-DL is free and open source GUI to download images and videos from some webpages. Software license is GPLv3.0 !" + ControlChars.NewLine + ControlChars.NewLine +
            "GUIllery-DL License:" + ControlChars.NewLine +
            "Use of this program is allowed only with the approval of the download by the content owner. It is forbidden to use this program to spread hatred, political propaganda, violence or content that is not scientifically proven." + ControlChars.NewLine + ControlChars.NewLine +
            "By using this program, you agree to all licenses!" + ControlChars.NewLine + ControlChars.NewLine +
            "GUIllery-DL use following software:" + ControlChars.NewLine +
            "- FFmpeg: Pixiv Ugoira to WebM conversion" + ControlChars.NewLine +
            "- yt-dlp: Video downloads" + ControlChars.NewLine +
            "- gallery-dl" + ControlChars.NewLine + ControlChars.NewLine +
            "Icon pack: Attribution-ShareAlike 4.0 International (CC BY-SA 4.0)" + ControlChars.NewLine +
            "https://github.com/frexy/glyph-iconset?ref=iconduck.com" + ControlChars.NewLine + ControlChars.NewLine +
            "Software (ffmpeg, yt-dlp, gallery-dl) icons were created by me and taken from the webpage of a creators."

        ' The user can still select and scroll the text but cannot edit it.
        RichTextBox1.ReadOnly = True


        ' The credit label sits under the text box with the same 9-pixel gap. The box height is
        ' not set here, so its existing height is used.
        Label2.Top = RichTextBox1.Top + RichTextBox1.Height + Label1.Top
        Label2.Text = "Created by: https://code.example/devuser OR https://repo.example/devuser" + ControlChars.NewLine + ControlChars.NewLine + "License: GPLv3.0"
        Label2.ForeColor = Color.FromArgb(236, 240, 241)
    End Sub
End Class
