<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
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
        Me.Ux_Setting = New Ux_Button()
        Me.SuspendLayout()
        '
        'Ux_Setting
        '
        Me.Ux_Setting.BackColor = System.Drawing.Color.Sienna
        Me.Ux_Setting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Setting.ForeColor = System.Drawing.Color.White
        Me.Ux_Setting.Location = New System.Drawing.Point(96, 36)
        Me.Ux_Setting.Name = "Ux_Setting"
        Me.Ux_Setting.Size = New System.Drawing.Size(96, 30)
        Me.Ux_Setting.TabIndex = 0
        Me.Ux_Setting.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Setting.UxIcon = Nothing
        Me.Ux_Setting.UxImage = Nothing
        Me.Ux_Setting.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_Setting.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_Setting.UxText = "환경 설정"
        Me.Ux_Setting.UxUp = System.Drawing.Color.Sienna
        '
        'Form_Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(288, 102)
        Me.Controls.Add(Me.Ux_Setting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CORE REMOTE AGENT"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ux_Setting As Ux_Button
End Class
