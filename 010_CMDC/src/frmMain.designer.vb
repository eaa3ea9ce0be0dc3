<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.txtCMD = New System.Windows.Forms.TextBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.picCusor = New System.Windows.Forms.PictureBox()
        CType(Me.picCusor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCMD
        '
        Me.txtCMD.BackColor = System.Drawing.Color.Black
        Me.txtCMD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCMD.ForeColor = System.Drawing.Color.White
        Me.txtCMD.Location = New System.Drawing.Point(0, 0)
        Me.txtCMD.Multiline = True
        Me.txtCMD.Name = "txtCMD"
        Me.txtCMD.ReadOnly = True
        Me.txtCMD.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCMD.Size = New System.Drawing.Size(778, 546)
        Me.txtCMD.TabIndex = 14
        Me.txtCMD.Text = "Microsoft Windows [Version 6.1.7601]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright (c) 2009 Microsoft Corporation. All r" & _
    "ights reserved." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C:\Users\VALRIFEN>"
        '
        'txtInput
        '
        Me.txtInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInput.Location = New System.Drawing.Point(12, 578)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(265, 21)
        Me.txtInput.TabIndex = 19
        '
        'picCusor
        '
        Me.picCusor.BackColor = System.Drawing.Color.Transparent
        Me.picCusor.Image = CType(resources.GetObject("picCusor.Image"), System.Drawing.Image)
        Me.picCusor.Location = New System.Drawing.Point(377, 255)
        Me.picCusor.Name = "picCusor"
        Me.picCusor.Size = New System.Drawing.Size(24, 36)
        Me.picCusor.TabIndex = 21
        Me.picCusor.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(779, 547)
        Me.Controls.Add(Me.picCusor)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.txtCMD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "C:\Windows\system32cmd.exe"
        CType(Me.picCusor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCMD As System.Windows.Forms.TextBox
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents picCusor As System.Windows.Forms.PictureBox
End Class
