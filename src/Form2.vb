''' <summary>
''' When this form closes, it returns the default Form1 window to normal size and blanks its
''' file-name, duration and audio-format labels.
''' </summary>
Public Class Form2

    Private form1p As Form1

    Private Sub Form2_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' My.Forms.Form1 is the default instance, so any other Form1 created with New is left
        ' unchanged.
        form1p = My.Forms.Form1
        form1p.WindowState = FormWindowState.Normal
        form1p.LblFileName.Text = ""
        form1p.LblTotalTime.Text = ""
        form1p.LblBitPerSec.Text = ""
        form1p.LblSamplesPerSec.Text = ""
        form1p.LblBitsPerSample.Text = ""
        form1p.LblChannels.Text = ""
        form1p.LblFormatTag.Text = ""
        form1p.LblbVBR.Text = ""
    End Sub
End Class
