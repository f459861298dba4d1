<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_Setting
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel_Out = New System.Windows.Forms.Panel()
        Me.Panel_Main = New System.Windows.Forms.Panel()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Check_01 = New Ux_Check()
        Me.Panel_Low = New System.Windows.Forms.Panel()
        Me.Ux_01 = New Ux_Button()
        Me.Ux_02 = New Ux_Button()
        Me.Panel_00 = New System.Windows.Forms.Panel()
        Me.Label_00 = New System.Windows.Forms.Label()
        Me.Picture_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Check_02 = New Ux_Check()
        Me.Panel_Out.SuspendLayout()
        Me.Panel_Main.SuspendLayout()
        Me.Panel_Low.SuspendLayout()
        Me.Panel_00.SuspendLayout()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Out
        '
        Me.Panel_Out.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Out.Controls.Add(Me.Panel_Main)
        Me.Panel_Out.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(366, 196)
        Me.Panel_Out.TabIndex = 104
        '
        'Panel_Main
        '
        Me.Panel_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Main.Controls.Add(Me.Label_02)
        Me.Panel_Main.Controls.Add(Me.Check_02)
        Me.Panel_Main.Controls.Add(Me.Label_01)
        Me.Panel_Main.Controls.Add(Me.Check_01)
        Me.Panel_Main.Controls.Add(Me.Panel_Low)
        Me.Panel_Main.Controls.Add(Me.Panel_00)
        Me.Panel_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Main.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(366, 196)
        Me.Panel_Main.TabIndex = 104
        '
        'Label_01
        '
        Me.Label_01.AutoSize = True
        Me.Label_01.BackColor = System.Drawing.Color.Transparent
        Me.Label_01.ForeColor = System.Drawing.Color.White
        Me.Label_01.Location = New System.Drawing.Point(60, 81)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(153, 12)
        Me.Label_01.TabIndex = 358
        Me.Label_01.Text = "서버 목록 더블 클릭시 연결"
        '
        'Check_01
        '
        Me.Check_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Check_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Check_01.ForeColor = System.Drawing.Color.Black
        Me.Check_01.Location = New System.Drawing.Point(24, 74)
        Me.Check_01.MinimumSize = New System.Drawing.Size(24, 24)
        Me.Check_01.Name = "Check_01"
        Me.Check_01.Size = New System.Drawing.Size(24, 24)
        Me.Check_01.TabIndex = 357
        Me.Check_01.UxCheck = False
        Me.Check_01.UxColor1 = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Check_01.UxColor2 = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        '
        'Panel_Low
        '
        Me.Panel_Low.BackColor = System.Drawing.Color.Orange
        Me.Panel_Low.Controls.Add(Me.Ux_01)
        Me.Panel_Low.Controls.Add(Me.Ux_02)
        Me.Panel_Low.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Low.Location = New System.Drawing.Point(0, 166)
        Me.Panel_Low.Name = "Panel_Low"
        Me.Panel_Low.Size = New System.Drawing.Size(366, 30)
        Me.Panel_Low.TabIndex = 356
        '
        'Ux_01
        '
        Me.Ux_01.BackColor = System.Drawing.Color.Sienna
        Me.Ux_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_01.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_01.ForeColor = System.Drawing.Color.White
        Me.Ux_01.Location = New System.Drawing.Point(238, 0)
        Me.Ux_01.Name = "Ux_01"
        Me.Ux_01.Size = New System.Drawing.Size(64, 30)
        Me.Ux_01.TabIndex = 11
        Me.Ux_01.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_01.UxIcon = Nothing
        Me.Ux_01.UxImage = Nothing
        Me.Ux_01.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_01.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_01.UxText = "저장"
        Me.Ux_01.UxUp = System.Drawing.Color.Sienna
        '
        'Ux_02
        '
        Me.Ux_02.BackColor = System.Drawing.Color.Sienna
        Me.Ux_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_02.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_02.ForeColor = System.Drawing.Color.White
        Me.Ux_02.Location = New System.Drawing.Point(302, 0)
        Me.Ux_02.Name = "Ux_02"
        Me.Ux_02.Size = New System.Drawing.Size(64, 30)
        Me.Ux_02.TabIndex = 10
        Me.Ux_02.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_02.UxIcon = Nothing
        Me.Ux_02.UxImage = Nothing
        Me.Ux_02.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_02.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_02.UxText = "닫기"
        Me.Ux_02.UxUp = System.Drawing.Color.Sienna
        '
        'Panel_00
        '
        Me.Panel_00.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel_00.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_00.Controls.Add(Me.Label_00)
        Me.Panel_00.Controls.Add(Me.Picture_01)
        Me.Panel_00.Controls.Add(Me.Label_Title)
        Me.Panel_00.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_00.Location = New System.Drawing.Point(0, 0)
        Me.Panel_00.Name = "Panel_00"
        Me.Panel_00.Size = New System.Drawing.Size(366, 48)
        Me.Panel_00.TabIndex = 355
        '
        'Label_00
        '
        Me.Label_00.AutoSize = True
        Me.Label_00.BackColor = System.Drawing.Color.Transparent
        Me.Label_00.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_00.ForeColor = System.Drawing.Color.White
        Me.Label_00.Location = New System.Drawing.Point(48, 10)
        Me.Label_00.Name = "Label_00"
        Me.Label_00.Size = New System.Drawing.Size(116, 12)
        Me.Label_00.TabIndex = 360
        Me.Label_00.Text = "SERVER CONTROL"
        '
        'Picture_01
        '
        Me.Picture_01.BackColor = System.Drawing.Color.Transparent
        Me.Picture_01.Location = New System.Drawing.Point(8, 8)
        Me.Picture_01.Name = "Picture_01"
        Me.Picture_01.Size = New System.Drawing.Size(32, 32)
        Me.Picture_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture_01.TabIndex = 357
        Me.Picture_01.TabStop = False
        '
        'Label_Title
        '
        Me.Label_Title.AutoSize = True
        Me.Label_Title.BackColor = System.Drawing.Color.Transparent
        Me.Label_Title.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Title.ForeColor = System.Drawing.Color.White
        Me.Label_Title.Location = New System.Drawing.Point(48, 28)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(81, 12)
        Me.Label_Title.TabIndex = 95
        Me.Label_Title.Text = "프로그램 설정"
        '
        'Label_02
        '
        Me.Label_02.AutoSize = True
        Me.Label_02.BackColor = System.Drawing.Color.Transparent
        Me.Label_02.ForeColor = System.Drawing.Color.White
        Me.Label_02.Location = New System.Drawing.Point(60, 123)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(137, 12)
        Me.Label_02.TabIndex = 360
        Me.Label_02.Text = "연결 해제시 확인창 표시"
        '
        'Check_02
        '
        Me.Check_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Check_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Check_02.ForeColor = System.Drawing.Color.Black
        Me.Check_02.Location = New System.Drawing.Point(24, 116)
        Me.Check_02.MinimumSize = New System.Drawing.Size(24, 24)
        Me.Check_02.Name = "Check_02"
        Me.Check_02.Size = New System.Drawing.Size(24, 24)
        Me.Check_02.TabIndex = 359
        Me.Check_02.UxCheck = False
        Me.Check_02.UxColor1 = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Check_02.UxColor2 = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        '
        'Form_Setting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(370, 200)
        Me.Controls.Add(Me.Panel_Out)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Form_Setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "프로그램 설정"
        Me.Panel_Out.ResumeLayout(False)
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Main.PerformLayout()
        Me.Panel_Low.ResumeLayout(False)
        Me.Panel_00.ResumeLayout(False)
        Me.Panel_00.PerformLayout()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Out As System.Windows.Forms.Panel
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents Panel_Main As System.Windows.Forms.Panel
    Friend WithEvents Panel_00 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Low As System.Windows.Forms.Panel
    Friend WithEvents Ux_01 As Ux_Button
    Friend WithEvents Ux_02 As Ux_Button
    Friend WithEvents Picture_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_00 As System.Windows.Forms.Label
    Friend WithEvents Check_01 As Ux_Check
    Friend WithEvents Label_01 As System.Windows.Forms.Label
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Check_02 As Ux_Check
End Class
