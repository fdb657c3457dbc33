Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BtnRef = New System.Windows.Forms.Button
        Me.OpenFileDialogFile = New System.Windows.Forms.OpenFileDialog
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LblTotalTime = New System.Windows.Forms.Label
        Me.LblBitPerSec = New System.Windows.Forms.Label
        Me.LblSamplesPerSec = New System.Windows.Forms.Label
        Me.LblBitsPerSample = New System.Windows.Forms.Label
        Me.LblChannels = New System.Windows.Forms.Label
        Me.LblFormatTag = New System.Windows.Forms.Label
        Me.LblbVBR = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LblFileName = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.Color.GhostWhite
        Me.BtnRef.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRef.Location = New System.Drawing.Point(373, 9)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.Size = New System.Drawing.Size(64, 23)
        Me.BtnRef.TabIndex = 0
        Me.BtnRef.TabStop = False
        Me.BtnRef.Text = "参照"
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'OpenFileDialogFile
        '
        Me.OpenFileDialogFile.Filter = "オーディオファイル(*.wav;*.mp3;*.wma)|*.wav;*.mp3;*.wma"
        Me.OpenFileDialogFile.Title = "オーディオファイルを開く"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(79, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "録音時間："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "平均ビットレート[kbps]："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "サンプリング周波数[KHz]："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(92, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "ビット数："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(79, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "チャンネル："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(79, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "PCM区分："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(103, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 12)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "VBR："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTotalTime
        '
        Me.LblTotalTime.Location = New System.Drawing.Point(150, 52)
        Me.LblTotalTime.Name = "LblTotalTime"
        Me.LblTotalTime.Size = New System.Drawing.Size(100, 19)
        Me.LblTotalTime.TabIndex = 2
        Me.LblTotalTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBitPerSec
        '
        Me.LblBitPerSec.Location = New System.Drawing.Point(150, 78)
        Me.LblBitPerSec.Name = "LblBitPerSec"
        Me.LblBitPerSec.Size = New System.Drawing.Size(100, 19)
        Me.LblBitPerSec.TabIndex = 2
        Me.LblBitPerSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSamplesPerSec
        '
        Me.LblSamplesPerSec.Location = New System.Drawing.Point(150, 104)
        Me.LblSamplesPerSec.Name = "LblSamplesPerSec"
        Me.LblSamplesPerSec.Size = New System.Drawing.Size(100, 19)
        Me.LblSamplesPerSec.TabIndex = 2
        Me.LblSamplesPerSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBitsPerSample
        '
        Me.LblBitsPerSample.Location = New System.Drawing.Point(150, 130)
        Me.LblBitsPerSample.Name = "LblBitsPerSample"
        Me.LblBitsPerSample.Size = New System.Drawing.Size(100, 19)
        Me.LblBitsPerSample.TabIndex = 2
        Me.LblBitsPerSample.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblChannels
        '
        Me.LblChannels.Location = New System.Drawing.Point(150, 156)
        Me.LblChannels.Name = "LblChannels"
        Me.LblChannels.Size = New System.Drawing.Size(100, 19)
        Me.LblChannels.TabIndex = 2
        Me.LblChannels.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFormatTag
        '
        Me.LblFormatTag.Location = New System.Drawing.Point(150, 182)
        Me.LblFormatTag.Name = "LblFormatTag"
        Me.LblFormatTag.Size = New System.Drawing.Size(100, 19)
        Me.LblFormatTag.TabIndex = 2
        Me.LblFormatTag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblbVBR
        '
        Me.LblbVBR.Location = New System.Drawing.Point(150, 208)
        Me.LblbVBR.Name = "LblbVBR"
        Me.LblbVBR.Size = New System.Drawing.Size(100, 19)
        Me.LblbVBR.TabIndex = 2
        Me.LblbVBR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(81, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "ファイル名："
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFileName
        '
        Me.LblFileName.Location = New System.Drawing.Point(150, 11)
        Me.LblFileName.Name = "LblFileName"
        Me.LblFileName.Size = New System.Drawing.Size(205, 19)
        Me.LblFileName.TabIndex = 2
        Me.LblFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 234)
        Me.Controls.Add(Me.LblbVBR)
        Me.Controls.Add(Me.LblFormatTag)
        Me.Controls.Add(Me.LblChannels)
        Me.Controls.Add(Me.LblBitsPerSample)
        Me.Controls.Add(Me.LblSamplesPerSec)
        Me.Controls.Add(Me.LblBitPerSec)
        Me.Controls.Add(Me.LblFileName)
        Me.Controls.Add(Me.LblTotalTime)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnRef)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "フォーマットの確認"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblTotalTime As System.Windows.Forms.Label
    Friend WithEvents LblBitPerSec As System.Windows.Forms.Label
    Friend WithEvents LblSamplesPerSec As System.Windows.Forms.Label
    Friend WithEvents LblBitsPerSample As System.Windows.Forms.Label
    Friend WithEvents LblChannels As System.Windows.Forms.Label
    Friend WithEvents LblFormatTag As System.Windows.Forms.Label
    Friend WithEvents LblbVBR As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblFileName As System.Windows.Forms.Label

End Class
