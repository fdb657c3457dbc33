Imports System.ComponentModel
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartOpensForm1DefaultInstanceAndEndsWhenItCloses()
        Dim isDefaultInstance As Boolean
        Dim icon As Drawing.Icon = Nothing
        ' The timer is the only way to act on the form, because Main runs the message loop and
        ' does not return until the main form closes; the tick fires once that loop is running.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                ' Stopped first so the checks and the Close run only once.
                closer.Stop()
                Dim mainForm As Form = Application.OpenForms.OfType(Of FormatCheck.Form1)().Single()
                ' Passes only if Main showed the My.Forms default instance rather than a new
                ' Form1.
                isDefaultInstance = mainForm Is FormatCheck.My.Forms.Form1
                ' The icon is captured before Close, since the form is disposed afterwards.
                icon = mainForm.Icon
                mainForm.Close()
            End Sub
        closer.Start()

        FormatCheck.My.MyApplication.Main(New String() {})

        Assert.True(isDefaultInstance)
        Dim resources As New ComponentResourceManager(GetType(FormatCheck.Form1))
        ' Only the sizes are compared, checking that the shown icon matches the one in Form1's
        ' resources.
        Assert.Equal(CType(resources.GetObject("$this.Icon"), Drawing.Icon).Size, icon.Size)
    End Sub
End Class

Public Class Form1Tests

    ' Chooses the file as the dialog does: its FileName, then its FileOk event. A warning box is
    ' modal, so it is closed once shown; the title of the last one closed is returned.
    Private Shared Function Choose(form As FormatCheck.Form1, fileName As String) As String
        Dim warning As String = Nothing
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    ' ToList snapshots the modal forms first, because closing one changes
                    ' Application.OpenForms while it is being enumerated.
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        warning = box.Text
                        box.Close()
                    Next
                End Sub
            closer.Start()
            form.OpenFileDialogFile.FileName = fileName
            ' OnFileOk is protected, so reflection raises FileOk without ever showing the real
            ' dialog.
            GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(form.OpenFileDialogFile, New Object() {New CancelEventArgs()})
        End Using
        ' Nothing means no warning box appeared.
        Return warning
    End Function

    Private Shared Function Data(name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name)
    End Function

    ''' <summary>
    ''' The order matches the expected arrays in the tests below.
    ''' </summary>
    Private Shared Function Labels(form As FormatCheck.Form1) As String()
        Return New String() {form.LblFileName.Text, form.LblTotalTime.Text, form.LblBitPerSec.Text,
            form.LblSamplesPerSec.Text, form.LblBitsPerSample.Text, form.LblChannels.Text,
            form.LblFormatTag.Text, form.LblbVBR.Text}
    End Function

    <Fact>
    Public Sub ShowsPcmStereoCbrWav()
        Using form As New FormatCheck.Form1()
            Choose(form, Data("stereo.wav"))
            Assert.Equal({"stereo.wav", "00:00:01", "256", "8", "16", "ステレオ", "PCM", "Off"}, Labels(form))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAgainShowsMonoVbrMp3AndLeavesNoFileOpen()
        Using form As New FormatCheck.Form1()
            Choose(form, Data("stereo.wav"))
            ' Counting this process's open descriptors under /proc/self/fd needs Linux; equal
            ' counts show the second file was not left open.
            Dim openFiles As Integer = Directory.GetFileSystemEntries("/proc/self/fd").Length
            Choose(form, Data("mono-vbr.mp3"))
            Assert.Equal({"mono-vbr.mp3", "00:00:01", "15", "16", "0", "モノラル", "不明", "On"}, Labels(form))
            Assert.Equal(openFiles, Directory.GetFileSystemEntries("/proc/self/fd").Length)
        End Using
    End Sub

    <Fact>
    Public Sub UnreadableFileOpensForm2AndClosingItRestoresForm1WithBlankLabels()
        Dim unreadable As String = Path.Combine(Path.GetTempPath(), "FormatCheckTests.wma")
        File.WriteAllText(unreadable, "not audio")
        Dim form As FormatCheck.Form1 = FormatCheck.My.Forms.Form1
        ' A valid file is loaded first so that blank labels later prove they were cleared.
        Choose(form, Data("stereo.wav"))

        Assert.Equal("フォーマットの確認", Choose(form, unreadable))
        Assert.Equal(FormWindowState.Minimized, form.WindowState)
        Dim protection As FormatCheck.Form2 = Application.OpenForms.OfType(Of FormatCheck.Form2)().Single()
        protection.Close()
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        Assert.All(Labels(form), Sub(text) Assert.Equal("", text))
        ' The default instance is outside any Using block, so it is closed here.
        form.Close()
    End Sub
End Class
