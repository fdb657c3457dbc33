' Shows audio format details for a file the user picks. The browse button opens the file dialog.
' Its FileOk handler opens the chosen file through VWSound.dll, reads the format data into
' VWFILEINFO, closes the handle and fills the labels. Any runtime error in that handler shows a
' topmost message box, minimizes this form and opens a new Form2.
Imports System
Imports System.Runtime.InteropServices
Imports System.IO

Public Class Form1

    '=====================================================
    ' Windows API上で定義されたFileInfo用構造体
    ' VWSoundGetFileInfo関数用に定義
    '=====================================================
    Structure VWFILEINFO
        ''' <summary>
        ''' Field order and widths must match the native structure because the DLL fills it by
        ''' reference; the handler divides this value by SamplesPerSec to get seconds.
        ''' </summary>
        Public TotalTime As Int64
        Public BitsPerSec As Int32
        Public SamplesPerSec As Int32
        Public BitsPerSample As Int32
        Public Channels As Int32
        Public FormatTag As Int32
        Public bVBR As Int32
    End Structure

    '=====================================================
    ' 定数の定義
    '=====================================================
    Const MB_TOPMOST As Integer = &H40000

    '=====================================================
    ' Windows API上で定義されたDllImport用関数
    '=====================================================
    <DllImport("VWSound.dll", EntryPoint:="VWSoundOpen", CharSet:=CharSet.Unicode)> _
    Private Shared Function VWSoundOpen(ByVal filename As String, ByVal nstart As Int64, ByVal nend As Int64, ByVal hwnd As IntPtr) As IntPtr
    End Function
    Private Declare Function VWSoundPlay Lib "VWSound.dll" (ByVal handle As IntPtr) As Integer
    Private Declare Function VWSoundStop Lib "VWSound.dll" (ByVal handle As IntPtr) As Integer
    Private Declare Function VWSoundPause Lib "VWSound.dll" (ByVal handle As IntPtr) As Integer
    Public Declare Function VWSoundSeek Lib "VWSound.dll" (ByVal handle As IntPtr, ByVal time As Int64) As Integer
    Private Declare Function VWSoundClose Lib "VWSound.dll" (ByVal handle As IntPtr) As Integer
    Private Declare Function VWSoundGetTimeCounter Lib "VWSound.dll" (ByVal handle As IntPtr) As Int64
    Private Declare Function VWSoundGetLevel Lib "VWSound.dll" (ByVal handle As IntPtr) As Integer
    Private Declare Function VWSoundGetVolume Lib "VWSound.dll" () As Integer
    Private Declare Function VWSoundGetFileInfo Lib "VWSound.dll" (ByVal handle As IntPtr, ByRef fileinfo As VWFILEINFO) As Integer
    Private Declare Function VWSoundSetVolume Lib "VWSound.dll" (ByVal volume As Integer) As Int64

    Private Sub BtnRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRef.Click
        ' The error label is followed by nothing, so a failure in ShowDialog is ignored without
        ' notice.
        On Error GoTo ERR_BtnRef_Click

        OpenFileDialogFile.ShowDialog()

        Exit Sub

ERR_BtnRef_Click:
    End Sub

    Private Sub OpenFileDialogFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialogFile.FileOk
        On Error GoTo ERR_OpenFileDialogFile_FileOk

        Dim filePath As String = OpenFileDialogFile.FileName
        LblFileName.Text = Path.GetFileName(filePath)

        ' VWSoundOpenを利用してhandleを取得 
        Dim soundHandle As IntPtr = VWSoundOpen(filePath, 0, 0, Me.Handle)

        Dim fi As VWFILEINFO
        ' The return value is not checked, and fi starts zeroed, so any field the call leaves
        ' unset reads as 0.
        VWSoundGetFileInfo(soundHandle, fi)
        ' The handle is used only to read metadata, so it is released before any label is set.
        VWSoundClose(soundHandle)

        Dim totalSeconds As Int32
        ' The / operator gives a Double that is rounded into Int32. For example, 441000 / 44100
        ' gives 10, which shows as 00:00:10. A SamplesPerSec of 0 gives Infinity or NaN, and that
        ' conversion throws into the error handler.
        totalSeconds = fi.TotalTime / fi.SamplesPerSec
        Dim totalSpan As TimeSpan = TimeSpan.FromSeconds(totalSeconds)
        LblTotalTime.Text = totalSpan.ToString
        ' Dividing by 1000 gives a Double, so 128000 shows as 128 and 44100 as 44.1.
        LblBitPerSec.Text = CStr(fi.BitsPerSec / 1000)
        LblSamplesPerSec.Text = CStr(fi.SamplesPerSec / 1000)
        LblBitsPerSample.Text = CStr(fi.BitsPerSample)

        ' Any count other than 1, including 0, is shown as stereo.
        If fi.Channels = 1 Then
            LblChannels.Text = "モノラル"
        Else
            LblChannels.Text = "ステレオ"
        End If

        If fi.FormatTag = 1 Then
            LblFormatTag.Text = "PCM"
        Else
            LblFormatTag.Text = "不明"
        End If

        If fi.bVBR = 1 Then
            LblbVBR.Text = "On"
        Else
            LblbVBR.Text = "Off"
        End If

        OpenFileDialogFile.Dispose()
        Exit Sub

' The message says the file cannot be played and may have protection set.
ERR_OpenFileDialogFile_FileOk:
        ' VBメッセージボックス
        MsgBox("このファイルは再生できません。コンテンツに保護が設定されている可能性があります。", MB_TOPMOST Or MsgBoxStyle.MsgBoxSetForeground, "フォーマットの確認")
        ' フォームの最小化
        WindowState = FormWindowState.Minimized
        ' フォームのインスタンスを生成
        Dim newForm As New Form2()
        ' フォームを開く
        newForm.Show()

    End Sub

End Class
