<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Quetion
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
        Me.Panel_Out = New System.Windows.Forms.Panel()
        Me.Panel_Down = New System.Windows.Forms.Panel()
        Me.Ux_Cancel = New Ux_Button()
        Me.Ux_Ok = New Ux_Button()
        Me.Panel_Up = New System.Windows.Forms.Panel()
        Me.Label_Up = New System.Windows.Forms.Label()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Timer_01 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Out.SuspendLayout()
        Me.Panel_Down.SuspendLayout()
        Me.Panel_Up.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Out
        '
        Me.Panel_Out.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Out.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Out.Controls.Add(Me.Panel_Down)
        Me.Panel_Out.Controls.Add(Me.Panel_Up)
        Me.Panel_Out.Controls.Add(Me.Label_02)
        Me.Panel_Out.Controls.Add(Me.Label_01)
        Me.Panel_Out.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(298, 118)
        Me.Panel_Out.TabIndex = 103
        '
        'Panel_Down
        '
        Me.Panel_Down.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Down.Controls.Add(Me.Ux_Cancel)
        Me.Panel_Down.Controls.Add(Me.Ux_Ok)
        Me.Panel_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Down.ForeColor = System.Drawing.Color.White
        Me.Panel_Down.Location = New System.Drawing.Point(0, 84)
        Me.Panel_Down.Name = "Panel_Down"
        Me.Panel_Down.Size = New System.Drawing.Size(298, 34)
        Me.Panel_Down.TabIndex = 108
        '
        'Ux_Cancel
        '
        Me.Ux_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ux_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Cancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_Cancel.ForeColor = System.Drawing.Color.White
        Me.Ux_Cancel.Location = New System.Drawing.Point(149, 0)
        Me.Ux_Cancel.Name = "Ux_Cancel"
        Me.Ux_Cancel.Size = New System.Drawing.Size(149, 34)
        Me.Ux_Cancel.TabIndex = 115
        Me.Ux_Cancel.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Cancel.UxIcon = Nothing
        Me.Ux_Cancel.UxImage = Nothing
        Me.Ux_Cancel.UxLeave = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ux_Cancel.UxOver = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ux_Cancel.UxText = "취소"
        Me.Ux_Cancel.UxUp = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        '
        'Ux_Ok
        '
        Me.Ux_Ok.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ux_Ok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_Ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Ok.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ux_Ok.ForeColor = System.Drawing.Color.White
        Me.Ux_Ok.Location = New System.Drawing.Point(0, 0)
        Me.Ux_Ok.Name = "Ux_Ok"
        Me.Ux_Ok.Size = New System.Drawing.Size(149, 34)
        Me.Ux_Ok.TabIndex = 114
        Me.Ux_Ok.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Ok.UxIcon = Nothing
        Me.Ux_Ok.UxImage = Nothing
        Me.Ux_Ok.UxLeave = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ux_Ok.UxOver = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ux_Ok.UxText = "확인"
        Me.Ux_Ok.UxUp = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(179, Byte), Integer))
        '
        'Panel_Up
        '
        Me.Panel_Up.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Up.Controls.Add(Me.Label_Up)
        Me.Panel_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Up.ForeColor = System.Drawing.Color.White
        Me.Panel_Up.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Up.Name = "Panel_Up"
        Me.Panel_Up.Size = New System.Drawing.Size(298, 30)
        Me.Panel_Up.TabIndex = 103
        '
        'Label_Up
        '
        Me.Label_Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Up.BackColor = System.Drawing.Color.Transparent
        Me.Label_Up.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Up.ForeColor = System.Drawing.Color.White
        Me.Label_Up.Location = New System.Drawing.Point(31, 10)
        Me.Label_Up.Name = "Label_Up"
        Me.Label_Up.Size = New System.Drawing.Size(236, 12)
        Me.Label_Up.TabIndex = 95
        Me.Label_Up.Text = ".."
        Me.Label_Up.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_02
        '
        Me.Label_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_02.BackColor = System.Drawing.Color.Transparent
        Me.Label_02.ForeColor = System.Drawing.Color.White
        Me.Label_02.Location = New System.Drawing.Point(0, 58)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(298, 12)
        Me.Label_02.TabIndex = 107
        Me.Label_02.Text = ".."
        Me.Label_02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_01
        '
        Me.Label_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_01.BackColor = System.Drawing.Color.Transparent
        Me.Label_01.ForeColor = System.Drawing.Color.White
        Me.Label_01.Location = New System.Drawing.Point(0, 38)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(298, 12)
        Me.Label_01.TabIndex = 106
        Me.Label_01.Text = ".."
        Me.Label_01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer_01
        '
        Me.Timer_01.Interval = 1000
        '
        'Form_Quetion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(302, 122)
        Me.Controls.Add(Me.Panel_Out)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Quetion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".."
        Me.Panel_Out.ResumeLayout(False)
        Me.Panel_Down.ResumeLayout(False)
        Me.Panel_Up.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Out As System.Windows.Forms.Panel
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Label_01 As System.Windows.Forms.Label
    Friend WithEvents Panel_Up As System.Windows.Forms.Panel
    Friend WithEvents Label_Up As System.Windows.Forms.Label
    Friend WithEvents Panel_Down As System.Windows.Forms.Panel
    Friend WithEvents Ux_Cancel As Ux_Button
    Friend WithEvents Ux_Ok As Ux_Button
    Friend WithEvents Timer_01 As System.Windows.Forms.Timer
End Class
