<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Setting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Setting))
        Me.Panel_Out = New System.Windows.Forms.Panel()
        Me.Label_03 = New System.Windows.Forms.Label()
        Me.Panel_03 = New System.Windows.Forms.Panel()
        Me.Text_03 = New System.Windows.Forms.TextBox()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Panel_02 = New System.Windows.Forms.Panel()
        Me.Text_02 = New System.Windows.Forms.TextBox()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Text_01 = New System.Windows.Forms.TextBox()
        Me.Panel_Down = New System.Windows.Forms.Panel()
        Me.Ux_Ok = New Ux_Button()
        Me.Ux_Cancel = New Ux_Button()
        Me.Panel_Up = New System.Windows.Forms.Panel()
        Me.Label_Desc = New System.Windows.Forms.Label()
        Me.Picture_Logo = New System.Windows.Forms.PictureBox()
        Me.Ux_Close = New Ux_Button()
        Me.Label_Up = New System.Windows.Forms.Label()
        Me.Label_04 = New System.Windows.Forms.Label()
        Me.Panel_04 = New System.Windows.Forms.Panel()
        Me.Text_04 = New System.Windows.Forms.TextBox()
        Me.Panel_Out.SuspendLayout()
        Me.Panel_03.SuspendLayout()
        Me.Panel_02.SuspendLayout()
        Me.Panel_01.SuspendLayout()
        Me.Panel_Down.SuspendLayout()
        Me.Panel_Up.SuspendLayout()
        CType(Me.Picture_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_04.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Out
        '
        Me.Panel_Out.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel_Out.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Out.Controls.Add(Me.Label_04)
        Me.Panel_Out.Controls.Add(Me.Panel_04)
        Me.Panel_Out.Controls.Add(Me.Label_03)
        Me.Panel_Out.Controls.Add(Me.Panel_03)
        Me.Panel_Out.Controls.Add(Me.Label_02)
        Me.Panel_Out.Controls.Add(Me.Panel_02)
        Me.Panel_Out.Controls.Add(Me.Label_01)
        Me.Panel_Out.Controls.Add(Me.Panel_01)
        Me.Panel_Out.Controls.Add(Me.Panel_Down)
        Me.Panel_Out.Controls.Add(Me.Panel_Up)
        Me.Panel_Out.ForeColor = System.Drawing.Color.Black
        Me.Panel_Out.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(338, 260)
        Me.Panel_Out.TabIndex = 108
        '
        'Label_03
        '
        Me.Label_03.AutoSize = True
        Me.Label_03.ForeColor = System.Drawing.Color.White
        Me.Label_03.Location = New System.Drawing.Point(22, 152)
        Me.Label_03.Name = "Label_03"
        Me.Label_03.Size = New System.Drawing.Size(61, 12)
        Me.Label_03.TabIndex = 187
        Me.Label_03.Text = "내 아이디:"
        '
        'Panel_03
        '
        Me.Panel_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_03.Controls.Add(Me.Text_03)
        Me.Panel_03.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel_03.Location = New System.Drawing.Point(109, 144)
        Me.Panel_03.Name = "Panel_03"
        Me.Panel_03.Size = New System.Drawing.Size(204, 26)
        Me.Panel_03.TabIndex = 2
        '
        'Text_03
        '
        Me.Text_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_03.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_03.ForeColor = System.Drawing.Color.White
        Me.Text_03.Location = New System.Drawing.Point(6, 8)
        Me.Text_03.MaxLength = 32
        Me.Text_03.Name = "Text_03"
        Me.Text_03.Size = New System.Drawing.Size(192, 14)
        Me.Text_03.TabIndex = 25
        '
        'Label_02
        '
        Me.Label_02.AutoSize = True
        Me.Label_02.ForeColor = System.Drawing.Color.White
        Me.Label_02.Location = New System.Drawing.Point(22, 116)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(61, 12)
        Me.Label_02.TabIndex = 185
        Me.Label_02.Text = "서버 포트:"
        '
        'Panel_02
        '
        Me.Panel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_02.Controls.Add(Me.Text_02)
        Me.Panel_02.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel_02.Location = New System.Drawing.Point(109, 108)
        Me.Panel_02.Name = "Panel_02"
        Me.Panel_02.Size = New System.Drawing.Size(204, 26)
        Me.Panel_02.TabIndex = 1
        '
        'Text_02
        '
        Me.Text_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_02.ForeColor = System.Drawing.Color.White
        Me.Text_02.Location = New System.Drawing.Point(6, 8)
        Me.Text_02.MaxLength = 5
        Me.Text_02.Name = "Text_02"
        Me.Text_02.Size = New System.Drawing.Size(192, 14)
        Me.Text_02.TabIndex = 25
        '
        'Label_01
        '
        Me.Label_01.AutoSize = True
        Me.Label_01.ForeColor = System.Drawing.Color.White
        Me.Label_01.Location = New System.Drawing.Point(22, 80)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(61, 12)
        Me.Label_01.TabIndex = 120
        Me.Label_01.Text = "서버 주소:"
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_01.Controls.Add(Me.Text_01)
        Me.Panel_01.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel_01.Location = New System.Drawing.Point(109, 72)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(204, 26)
        Me.Panel_01.TabIndex = 0
        '
        'Text_01
        '
        Me.Text_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_01.ForeColor = System.Drawing.Color.White
        Me.Text_01.Location = New System.Drawing.Point(6, 8)
        Me.Text_01.MaxLength = 32
        Me.Text_01.Name = "Text_01"
        Me.Text_01.Size = New System.Drawing.Size(192, 14)
        Me.Text_01.TabIndex = 25
        '
        'Panel_Down
        '
        Me.Panel_Down.BackColor = System.Drawing.Color.Orange
        Me.Panel_Down.Controls.Add(Me.Ux_Ok)
        Me.Panel_Down.Controls.Add(Me.Ux_Cancel)
        Me.Panel_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Down.ForeColor = System.Drawing.Color.White
        Me.Panel_Down.Location = New System.Drawing.Point(0, 230)
        Me.Panel_Down.Name = "Panel_Down"
        Me.Panel_Down.Size = New System.Drawing.Size(338, 30)
        Me.Panel_Down.TabIndex = 176
        '
        'Ux_Ok
        '
        Me.Ux_Ok.BackColor = System.Drawing.Color.Sienna
        Me.Ux_Ok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_Ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Ok.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_Ok.ForeColor = System.Drawing.Color.White
        Me.Ux_Ok.Location = New System.Drawing.Point(210, 0)
        Me.Ux_Ok.Name = "Ux_Ok"
        Me.Ux_Ok.Size = New System.Drawing.Size(64, 30)
        Me.Ux_Ok.TabIndex = 116
        Me.Ux_Ok.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Ok.UxIcon = Nothing
        Me.Ux_Ok.UxImage = Nothing
        Me.Ux_Ok.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_Ok.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_Ok.UxText = "확인"
        Me.Ux_Ok.UxUp = System.Drawing.Color.Sienna
        '
        'Ux_Cancel
        '
        Me.Ux_Cancel.BackColor = System.Drawing.Color.Sienna
        Me.Ux_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Cancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_Cancel.ForeColor = System.Drawing.Color.White
        Me.Ux_Cancel.Location = New System.Drawing.Point(274, 0)
        Me.Ux_Cancel.Name = "Ux_Cancel"
        Me.Ux_Cancel.Size = New System.Drawing.Size(64, 30)
        Me.Ux_Cancel.TabIndex = 117
        Me.Ux_Cancel.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Cancel.UxIcon = Nothing
        Me.Ux_Cancel.UxImage = Nothing
        Me.Ux_Cancel.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_Cancel.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_Cancel.UxText = "취소"
        Me.Ux_Cancel.UxUp = System.Drawing.Color.Sienna
        '
        'Panel_Up
        '
        Me.Panel_Up.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Up.Controls.Add(Me.Label_Desc)
        Me.Panel_Up.Controls.Add(Me.Picture_Logo)
        Me.Panel_Up.Controls.Add(Me.Ux_Close)
        Me.Panel_Up.Controls.Add(Me.Label_Up)
        Me.Panel_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Up.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Up.Name = "Panel_Up"
        Me.Panel_Up.Size = New System.Drawing.Size(338, 48)
        Me.Panel_Up.TabIndex = 174
        '
        'Label_Desc
        '
        Me.Label_Desc.AutoSize = True
        Me.Label_Desc.BackColor = System.Drawing.Color.Transparent
        Me.Label_Desc.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Desc.ForeColor = System.Drawing.Color.White
        Me.Label_Desc.Location = New System.Drawing.Point(48, 28)
        Me.Label_Desc.Name = "Label_Desc"
        Me.Label_Desc.Size = New System.Drawing.Size(57, 12)
        Me.Label_Desc.TabIndex = 127
        Me.Label_Desc.Text = "환경 설정"
        '
        'Picture_Logo
        '
        Me.Picture_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Picture_Logo.Image = CType(resources.GetObject("Picture_Logo.Image"), System.Drawing.Image)
        Me.Picture_Logo.Location = New System.Drawing.Point(8, 8)
        Me.Picture_Logo.Name = "Picture_Logo"
        Me.Picture_Logo.Size = New System.Drawing.Size(32, 32)
        Me.Picture_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Logo.TabIndex = 126
        Me.Picture_Logo.TabStop = False
        '
        'Ux_Close
        '
        Me.Ux_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_Close.BackColor = System.Drawing.Color.OliveDrab
        Me.Ux_Close.BackgroundImage = Global.Resource_UI.닫기
        Me.Ux_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Close.ForeColor = System.Drawing.Color.White
        Me.Ux_Close.Location = New System.Drawing.Point(312, 0)
        Me.Ux_Close.Name = "Ux_Close"
        Me.Ux_Close.Size = New System.Drawing.Size(26, 26)
        Me.Ux_Close.TabIndex = 122
        Me.Ux_Close.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Close.UxIcon = Nothing
        Me.Ux_Close.UxImage = Global.Resource_UI.닫기
        Me.Ux_Close.UxLeave = System.Drawing.Color.OliveDrab
        Me.Ux_Close.UxOver = System.Drawing.Color.DarkOliveGreen
        Me.Ux_Close.UxText = ""
        Me.Ux_Close.UxUp = System.Drawing.Color.OliveDrab
        '
        'Label_Up
        '
        Me.Label_Up.AutoSize = True
        Me.Label_Up.BackColor = System.Drawing.Color.Transparent
        Me.Label_Up.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Up.ForeColor = System.Drawing.Color.White
        Me.Label_Up.Location = New System.Drawing.Point(48, 10)
        Me.Label_Up.Name = "Label_Up"
        Me.Label_Up.Size = New System.Drawing.Size(141, 12)
        Me.Label_Up.TabIndex = 96
        Me.Label_Up.Text = "CORE REMOTE AGENT"
        '
        'Label_04
        '
        Me.Label_04.AutoSize = True
        Me.Label_04.ForeColor = System.Drawing.Color.White
        Me.Label_04.Location = New System.Drawing.Point(22, 188)
        Me.Label_04.Name = "Label_04"
        Me.Label_04.Size = New System.Drawing.Size(57, 12)
        Me.Label_04.TabIndex = 189
        Me.Label_04.Text = "패스워드:"
        '
        'Panel_04
        '
        Me.Panel_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_04.Controls.Add(Me.Text_04)
        Me.Panel_04.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel_04.Location = New System.Drawing.Point(109, 180)
        Me.Panel_04.Name = "Panel_04"
        Me.Panel_04.Size = New System.Drawing.Size(204, 26)
        Me.Panel_04.TabIndex = 3
        '
        'Text_04
        '
        Me.Text_04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_04.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_04.ForeColor = System.Drawing.Color.White
        Me.Text_04.Location = New System.Drawing.Point(6, 8)
        Me.Text_04.MaxLength = 32
        Me.Text_04.Name = "Text_04"
        Me.Text_04.Size = New System.Drawing.Size(192, 14)
        Me.Text_04.TabIndex = 25
        '
        'Form_Setting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(342, 264)
        Me.Controls.Add(Me.Panel_Out)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form_Setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "환경 설정"
        Me.Panel_Out.ResumeLayout(False)
        Me.Panel_Out.PerformLayout()
        Me.Panel_03.ResumeLayout(False)
        Me.Panel_03.PerformLayout()
        Me.Panel_02.ResumeLayout(False)
        Me.Panel_02.PerformLayout()
        Me.Panel_01.ResumeLayout(False)
        Me.Panel_01.PerformLayout()
        Me.Panel_Down.ResumeLayout(False)
        Me.Panel_Up.ResumeLayout(False)
        Me.Panel_Up.PerformLayout()
        CType(Me.Picture_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_04.ResumeLayout(False)
        Me.Panel_04.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Out As System.Windows.Forms.Panel
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Label_01 As System.Windows.Forms.Label
    Friend WithEvents Text_01 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Down As System.Windows.Forms.Panel
    Friend WithEvents Panel_Up As System.Windows.Forms.Panel
    Friend WithEvents Label_Up As System.Windows.Forms.Label
    Friend WithEvents Ux_Cancel As Ux_Button
    Friend WithEvents Ux_Ok As Ux_Button
    Friend WithEvents Ux_Close As Ux_Button
    Friend WithEvents Picture_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Desc As System.Windows.Forms.Label
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Panel_02 As System.Windows.Forms.Panel
    Friend WithEvents Text_02 As System.Windows.Forms.TextBox
    Friend WithEvents Label_03 As System.Windows.Forms.Label
    Friend WithEvents Panel_03 As System.Windows.Forms.Panel
    Friend WithEvents Text_03 As System.Windows.Forms.TextBox
    Friend WithEvents Label_04 As System.Windows.Forms.Label
    Friend WithEvents Panel_04 As System.Windows.Forms.Panel
    Friend WithEvents Text_04 As System.Windows.Forms.TextBox
End Class
