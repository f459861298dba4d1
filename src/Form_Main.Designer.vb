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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Panel_Out = New System.Windows.Forms.Panel()
        Me.Panel_00 = New System.Windows.Forms.Panel()
        Me.Panel_02 = New System.Windows.Forms.Panel()
        Me.Label_05 = New System.Windows.Forms.Label()
        Me.Picture_02 = New System.Windows.Forms.PictureBox()
        Me.Label_04 = New System.Windows.Forms.Label()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Ux_03 = New Ux_Button()
        Me.Ux_02 = New Ux_Button()
        Me.Ux_01 = New Ux_Button()
        Me.Panel_Low = New System.Windows.Forms.Panel()
        Me.Panel_Resize = New System.Windows.Forms.Panel()
        Me.Label_Info = New System.Windows.Forms.Label()
        Me.Panel_Up = New System.Windows.Forms.Panel()
        Me.Label_03 = New System.Windows.Forms.Label()
        Me.Ux_Max = New Ux_Button()
        Me.Ux_Min = New Ux_Button()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Picture_01 = New System.Windows.Forms.PictureBox()
        Me.Ux_Close = New Ux_Button()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Timer_01 = New System.Windows.Forms.Timer(Me.components)
        Me.Tip_01 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_Out.SuspendLayout()
        Me.Panel_02.SuspendLayout()
        CType(Me.Picture_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_01.SuspendLayout()
        Me.Panel_Low.SuspendLayout()
        Me.Panel_Up.SuspendLayout()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Out
        '
        Me.Panel_Out.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel_Out.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Panel_Out.Controls.Add(Me.Panel_00)
        Me.Panel_Out.Controls.Add(Me.Panel_02)
        Me.Panel_Out.Controls.Add(Me.Panel_01)
        Me.Panel_Out.Controls.Add(Me.Panel_Low)
        Me.Panel_Out.Controls.Add(Me.Panel_Up)
        Me.Panel_Out.ForeColor = System.Drawing.Color.Black
        Me.Panel_Out.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(948, 630)
        Me.Panel_Out.TabIndex = 1
        '
        'Panel_00
        '
        Me.Panel_00.AllowDrop = True
        Me.Panel_00.AutoScroll = True
        Me.Panel_00.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_00.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_00.Location = New System.Drawing.Point(46, 82)
        Me.Panel_00.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_00.Name = "Panel_00"
        Me.Panel_00.Size = New System.Drawing.Size(902, 518)
        Me.Panel_00.TabIndex = 110
        '
        'Panel_02
        '
        Me.Panel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_02.Controls.Add(Me.Label_05)
        Me.Panel_02.Controls.Add(Me.Picture_02)
        Me.Panel_02.Controls.Add(Me.Label_04)
        Me.Panel_02.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_02.ForeColor = System.Drawing.Color.White
        Me.Panel_02.Location = New System.Drawing.Point(46, 48)
        Me.Panel_02.Name = "Panel_02"
        Me.Panel_02.Size = New System.Drawing.Size(902, 34)
        Me.Panel_02.TabIndex = 107
        '
        'Label_05
        '
        Me.Label_05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_05.BackColor = System.Drawing.Color.Transparent
        Me.Label_05.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_05.ForeColor = System.Drawing.Color.White
        Me.Label_05.Location = New System.Drawing.Point(694, 16)
        Me.Label_05.Name = "Label_05"
        Me.Label_05.Size = New System.Drawing.Size(200, 12)
        Me.Label_05.TabIndex = 416
        Me.Label_05.Text = ".."
        Me.Label_05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Picture_02
        '
        Me.Picture_02.BackColor = System.Drawing.Color.Transparent
        Me.Picture_02.Image = Resource_UI._On
        Me.Picture_02.Location = New System.Drawing.Point(13, 13)
        Me.Picture_02.Name = "Picture_02"
        Me.Picture_02.Size = New System.Drawing.Size(16, 16)
        Me.Picture_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture_02.TabIndex = 415
        Me.Picture_02.TabStop = False
        '
        'Label_04
        '
        Me.Label_04.AutoSize = True
        Me.Label_04.BackColor = System.Drawing.Color.Transparent
        Me.Label_04.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_04.ForeColor = System.Drawing.Color.White
        Me.Label_04.Location = New System.Drawing.Point(36, 16)
        Me.Label_04.Name = "Label_04"
        Me.Label_04.Size = New System.Drawing.Size(13, 12)
        Me.Label_04.TabIndex = 414
        Me.Label_04.Text = ".."
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.Orange
        Me.Panel_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_01.Controls.Add(Me.Ux_03)
        Me.Panel_01.Controls.Add(Me.Ux_02)
        Me.Panel_01.Controls.Add(Me.Ux_01)
        Me.Panel_01.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_01.ForeColor = System.Drawing.Color.White
        Me.Panel_01.Location = New System.Drawing.Point(0, 48)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(46, 552)
        Me.Panel_01.TabIndex = 106
        '
        'Ux_03
        '
        Me.Ux_03.BackColor = System.Drawing.Color.Orange
        Me.Ux_03.BackgroundImage = Resource_UI.버튼_설정
        Me.Ux_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_03.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Ux_03.ForeColor = System.Drawing.Color.White
        Me.Ux_03.Location = New System.Drawing.Point(0, 506)
        Me.Ux_03.Name = "Ux_03"
        Me.Ux_03.Size = New System.Drawing.Size(46, 46)
        Me.Ux_03.TabIndex = 125
        Me.Ux_03.TabStop = False
        Me.Tip_01.SetToolTip(Me.Ux_03, "설정")
        Me.Ux_03.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_03.UxIcon = Nothing
        Me.Ux_03.UxImage = Resource_UI.버튼_설정
        Me.Ux_03.UxLeave = System.Drawing.Color.Orange
        Me.Ux_03.UxOver = System.Drawing.Color.DarkOrange
        Me.Ux_03.UxText = ""
        Me.Ux_03.UxUp = System.Drawing.Color.Orange
        '
        'Ux_02
        '
        Me.Ux_02.BackColor = System.Drawing.Color.Orange
        Me.Ux_02.BackgroundImage = Resource_UI.버튼_관리
        Me.Ux_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_02.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ux_02.ForeColor = System.Drawing.Color.White
        Me.Ux_02.Location = New System.Drawing.Point(0, 46)
        Me.Ux_02.Name = "Ux_02"
        Me.Ux_02.Size = New System.Drawing.Size(46, 46)
        Me.Ux_02.TabIndex = 127
        Me.Ux_02.TabStop = False
        Me.Tip_01.SetToolTip(Me.Ux_02, "관리")
        Me.Ux_02.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_02.UxIcon = Nothing
        Me.Ux_02.UxImage = Resource_UI.버튼_관리
        Me.Ux_02.UxLeave = System.Drawing.Color.Orange
        Me.Ux_02.UxOver = System.Drawing.Color.DarkOrange
        Me.Ux_02.UxText = ""
        Me.Ux_02.UxUp = System.Drawing.Color.Orange
        '
        'Ux_01
        '
        Me.Ux_01.BackColor = System.Drawing.Color.Orange
        Me.Ux_01.BackgroundImage = Resource_UI.버튼_모니터링
        Me.Ux_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_01.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ux_01.ForeColor = System.Drawing.Color.White
        Me.Ux_01.Location = New System.Drawing.Point(0, 0)
        Me.Ux_01.Name = "Ux_01"
        Me.Ux_01.Size = New System.Drawing.Size(46, 46)
        Me.Ux_01.TabIndex = 122
        Me.Ux_01.TabStop = False
        Me.Tip_01.SetToolTip(Me.Ux_01, "제어")
        Me.Ux_01.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_01.UxIcon = Nothing
        Me.Ux_01.UxImage = Resource_UI.버튼_모니터링
        Me.Ux_01.UxLeave = System.Drawing.Color.Orange
        Me.Ux_01.UxOver = System.Drawing.Color.DarkOrange
        Me.Ux_01.UxText = ""
        Me.Ux_01.UxUp = System.Drawing.Color.Orange
        '
        'Panel_Low
        '
        Me.Panel_Low.BackColor = System.Drawing.Color.Sienna
        Me.Panel_Low.Controls.Add(Me.Panel_Resize)
        Me.Panel_Low.Controls.Add(Me.Label_Info)
        Me.Panel_Low.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Low.Location = New System.Drawing.Point(0, 600)
        Me.Panel_Low.Name = "Panel_Low"
        Me.Panel_Low.Size = New System.Drawing.Size(948, 30)
        Me.Panel_Low.TabIndex = 105
        '
        'Panel_Resize
        '
        Me.Panel_Resize.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel_Resize.BackgroundImage = CType(resources.GetObject("Panel_Resize.BackgroundImage"), System.Drawing.Image)
        Me.Panel_Resize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.Panel_Resize.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_Resize.Location = New System.Drawing.Point(918, 0)
        Me.Panel_Resize.Name = "Panel_Resize"
        Me.Panel_Resize.Size = New System.Drawing.Size(30, 30)
        Me.Panel_Resize.TabIndex = 352
        '
        'Label_Info
        '
        Me.Label_Info.AutoSize = True
        Me.Label_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Info.ForeColor = System.Drawing.Color.White
        Me.Label_Info.Location = New System.Drawing.Point(8, 10)
        Me.Label_Info.Name = "Label_Info"
        Me.Label_Info.Size = New System.Drawing.Size(168, 12)
        Me.Label_Info.TabIndex = 96
        Me.Label_Info.Text = "COPYRIGHT 2022 SOLTATO"
        '
        'Panel_Up
        '
        Me.Panel_Up.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Up.Controls.Add(Me.Label_03)
        Me.Panel_Up.Controls.Add(Me.Ux_Max)
        Me.Panel_Up.Controls.Add(Me.Ux_Min)
        Me.Panel_Up.Controls.Add(Me.Label_02)
        Me.Panel_Up.Controls.Add(Me.Picture_01)
        Me.Panel_Up.Controls.Add(Me.Ux_Close)
        Me.Panel_Up.Controls.Add(Me.Label_01)
        Me.Panel_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Up.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Up.Name = "Panel_Up"
        Me.Panel_Up.Size = New System.Drawing.Size(948, 48)
        Me.Panel_Up.TabIndex = 109
        '
        'Label_03
        '
        Me.Label_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_03.BackColor = System.Drawing.Color.Transparent
        Me.Label_03.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_03.ForeColor = System.Drawing.Color.White
        Me.Label_03.Location = New System.Drawing.Point(601, 28)
        Me.Label_03.Name = "Label_03"
        Me.Label_03.Size = New System.Drawing.Size(342, 12)
        Me.Label_03.TabIndex = 359
        Me.Label_03.Text = ".."
        Me.Label_03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ux_Max
        '
        Me.Ux_Max.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_Max.BackColor = System.Drawing.Color.OliveDrab
        Me.Ux_Max.BackgroundImage = Resource_UI.크게
        Me.Ux_Max.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_Max.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Max.ForeColor = System.Drawing.Color.White
        Me.Ux_Max.Location = New System.Drawing.Point(896, 0)
        Me.Ux_Max.Name = "Ux_Max"
        Me.Ux_Max.Size = New System.Drawing.Size(26, 26)
        Me.Ux_Max.TabIndex = 358
        Me.Ux_Max.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Max.UxIcon = Nothing
        Me.Ux_Max.UxImage = Resource_UI.크게
        Me.Ux_Max.UxLeave = System.Drawing.Color.OliveDrab
        Me.Ux_Max.UxOver = System.Drawing.Color.DarkOliveGreen
        Me.Ux_Max.UxText = ""
        Me.Ux_Max.UxUp = System.Drawing.Color.OliveDrab
        '
        'Ux_Min
        '
        Me.Ux_Min.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_Min.BackColor = System.Drawing.Color.OliveDrab
        Me.Ux_Min.BackgroundImage = Resource_UI.작게
        Me.Ux_Min.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_Min.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Min.ForeColor = System.Drawing.Color.White
        Me.Ux_Min.Location = New System.Drawing.Point(870, 0)
        Me.Ux_Min.Name = "Ux_Min"
        Me.Ux_Min.Size = New System.Drawing.Size(26, 26)
        Me.Ux_Min.TabIndex = 357
        Me.Ux_Min.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Min.UxIcon = Nothing
        Me.Ux_Min.UxImage = Resource_UI.작게
        Me.Ux_Min.UxLeave = System.Drawing.Color.OliveDrab
        Me.Ux_Min.UxOver = System.Drawing.Color.DarkOliveGreen
        Me.Ux_Min.UxText = ""
        Me.Ux_Min.UxUp = System.Drawing.Color.OliveDrab
        '
        'Label_02
        '
        Me.Label_02.AutoSize = True
        Me.Label_02.BackColor = System.Drawing.Color.Transparent
        Me.Label_02.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_02.ForeColor = System.Drawing.Color.White
        Me.Label_02.Location = New System.Drawing.Point(48, 28)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(133, 12)
        Me.Label_02.TabIndex = 356
        Me.Label_02.Text = "서버 컨트롤 소프트웨어"
        '
        'Picture_01
        '
        Me.Picture_01.BackColor = System.Drawing.Color.Transparent
        Me.Picture_01.Location = New System.Drawing.Point(8, 8)
        Me.Picture_01.Name = "Picture_01"
        Me.Picture_01.Size = New System.Drawing.Size(32, 32)
        Me.Picture_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture_01.TabIndex = 355
        Me.Picture_01.TabStop = False
        '
        'Ux_Close
        '
        Me.Ux_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_Close.BackColor = System.Drawing.Color.OliveDrab
        Me.Ux_Close.BackgroundImage = Resource_UI.닫기
        Me.Ux_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Close.ForeColor = System.Drawing.Color.White
        Me.Ux_Close.Location = New System.Drawing.Point(922, 0)
        Me.Ux_Close.Name = "Ux_Close"
        Me.Ux_Close.Size = New System.Drawing.Size(26, 26)
        Me.Ux_Close.TabIndex = 125
        Me.Ux_Close.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Close.UxIcon = Nothing
        Me.Ux_Close.UxImage = Resource_UI.닫기
        Me.Ux_Close.UxLeave = System.Drawing.Color.OliveDrab
        Me.Ux_Close.UxOver = System.Drawing.Color.DarkOliveGreen
        Me.Ux_Close.UxText = ""
        Me.Ux_Close.UxUp = System.Drawing.Color.OliveDrab
        '
        'Label_01
        '
        Me.Label_01.AutoSize = True
        Me.Label_01.BackColor = System.Drawing.Color.Transparent
        Me.Label_01.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_01.ForeColor = System.Drawing.Color.White
        Me.Label_01.Location = New System.Drawing.Point(48, 10)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(116, 12)
        Me.Label_01.TabIndex = 122
        Me.Label_01.Text = "SERVER CONTROL"
        '
        'Timer_01
        '
        Me.Timer_01.Enabled = True
        Me.Timer_01.Interval = 1000
        '
        'Form_Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(952, 634)
        Me.Controls.Add(Me.Panel_Out)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(952, 634)
        Me.Name = "Form_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "서버 컨트롤 소프트웨어"
        Me.Panel_Out.ResumeLayout(False)
        Me.Panel_02.ResumeLayout(False)
        Me.Panel_02.PerformLayout()
        CType(Me.Picture_02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_01.ResumeLayout(False)
        Me.Panel_Low.ResumeLayout(False)
        Me.Panel_Low.PerformLayout()
        Me.Panel_Up.ResumeLayout(False)
        Me.Panel_Up.PerformLayout()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Out As System.Windows.Forms.Panel
    Friend WithEvents Panel_Low As System.Windows.Forms.Panel
    Friend WithEvents Label_Info As System.Windows.Forms.Label
    Friend WithEvents Timer_01 As System.Windows.Forms.Timer
    Friend WithEvents Panel_Resize As System.Windows.Forms.Panel
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Ux_03 As Ux_Button
    Friend WithEvents Ux_02 As Ux_Button
    Friend WithEvents Ux_01 As Ux_Button
    Friend WithEvents Panel_02 As System.Windows.Forms.Panel
    Friend WithEvents Panel_05 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Up As System.Windows.Forms.Panel
    Friend WithEvents Label_03 As System.Windows.Forms.Label
    Friend WithEvents Ux_Max As Ux_Button
    Friend WithEvents Ux_Min As Ux_Button
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Picture_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Ux_Close As Ux_Button
    Friend WithEvents Label_01 As System.Windows.Forms.Label
    Friend WithEvents Panel_00 As System.Windows.Forms.Panel
    Friend WithEvents Button_C09 As System.Windows.Forms.Button
    Friend WithEvents Button_C01 As System.Windows.Forms.Button
    Friend WithEvents Button_C08 As System.Windows.Forms.Button
    Friend WithEvents Button_C02 As System.Windows.Forms.Button
    Friend WithEvents Button_C04 As System.Windows.Forms.Button
    Friend WithEvents Button_C10 As System.Windows.Forms.Button
    Friend WithEvents Button_C03 As System.Windows.Forms.Button
    Friend WithEvents Button_C05 As System.Windows.Forms.Button
    Friend WithEvents Button_C07 As System.Windows.Forms.Button
    Friend WithEvents Panel_04 As System.Windows.Forms.Panel
    Friend WithEvents Button_B02 As System.Windows.Forms.Button
    Friend WithEvents Button_B01 As System.Windows.Forms.Button
    Friend WithEvents Button_C06 As System.Windows.Forms.Button
    Friend WithEvents Button_B03 As System.Windows.Forms.Button
    Friend WithEvents Tip_01 As System.Windows.Forms.ToolTip
    Friend WithEvents Picture_02 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_04 As System.Windows.Forms.Label
    Friend WithEvents Label_05 As System.Windows.Forms.Label

End Class
