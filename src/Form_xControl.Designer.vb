<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_xControl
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

    '참고: 다음 절차는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오. 
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Panel_03 = New System.Windows.Forms.Panel()
        Me.Panel_04 = New System.Windows.Forms.Panel()
        Me.Panel_05 = New System.Windows.Forms.Panel()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Panel_06 = New System.Windows.Forms.Panel()
        Me.Grid_01 = New System.Windows.Forms.DataGridView()
        Me.Column_01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_07 = New System.Windows.Forms.Panel()
        Me.Panel_02 = New System.Windows.Forms.Panel()
        Me.Label_08 = New System.Windows.Forms.Label()
        Me.Timer_01 = New System.Windows.Forms.Timer(Me.components)
        Me.Save_01 = New System.Windows.Forms.SaveFileDialog()
        Me.Ux_03 = New Ux_Button()
        Me.Ux_02 = New Ux_Button()
        Me.Ux_01 = New Ux_Button()
        Me.Ux_04 = New Ux_Button()
        Me.Panel_01.SuspendLayout()
        Me.Panel_03.SuspendLayout()
        Me.Panel_04.SuspendLayout()
        Me.Panel_06.SuspendLayout()
        CType(Me.Grid_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_07.SuspendLayout()
        Me.Panel_02.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_01
        '
        Me.Panel_01.AllowDrop = True
        Me.Panel_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_01.Controls.Add(Me.Panel_03)
        Me.Panel_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(1230, 676)
        Me.Panel_01.TabIndex = 18
        '
        'Panel_03
        '
        Me.Panel_03.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Panel_03.Controls.Add(Me.Panel_04)
        Me.Panel_03.Controls.Add(Me.Panel_06)
        Me.Panel_03.Controls.Add(Me.Panel_02)
        Me.Panel_03.Location = New System.Drawing.Point(6, 6)
        Me.Panel_03.Name = "Panel_03"
        Me.Panel_03.Size = New System.Drawing.Size(1218, 664)
        Me.Panel_03.TabIndex = 4
        '
        'Panel_04
        '
        Me.Panel_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Panel_04.Controls.Add(Me.Panel_05)
        Me.Panel_04.Controls.Add(Me.Label_02)
        Me.Panel_04.Controls.Add(Me.Label_01)
        Me.Panel_04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_04.Location = New System.Drawing.Point(250, 26)
        Me.Panel_04.Name = "Panel_04"
        Me.Panel_04.Size = New System.Drawing.Size(968, 638)
        Me.Panel_04.TabIndex = 217
        '
        'Panel_05
        '
        Me.Panel_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Panel_05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_05.Location = New System.Drawing.Point(0, 0)
        Me.Panel_05.Name = "Panel_05"
        Me.Panel_05.Size = New System.Drawing.Size(968, 638)
        Me.Panel_05.TabIndex = 216
        '
        'Label_02
        '
        Me.Label_02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_02.BackColor = System.Drawing.Color.Transparent
        Me.Label_02.ForeColor = System.Drawing.Color.DimGray
        Me.Label_02.Location = New System.Drawing.Point(284, 322)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(400, 12)
        Me.Label_02.TabIndex = 8
        Me.Label_02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_01
        '
        Me.Label_01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_01.BackColor = System.Drawing.Color.Transparent
        Me.Label_01.ForeColor = System.Drawing.Color.DimGray
        Me.Label_01.Location = New System.Drawing.Point(284, 304)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(400, 12)
        Me.Label_01.TabIndex = 7
        Me.Label_01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel_06
        '
        Me.Panel_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Panel_06.Controls.Add(Me.Grid_01)
        Me.Panel_06.Controls.Add(Me.Panel_07)
        Me.Panel_06.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_06.Location = New System.Drawing.Point(0, 26)
        Me.Panel_06.Name = "Panel_06"
        Me.Panel_06.Size = New System.Drawing.Size(250, 638)
        Me.Panel_06.TabIndex = 216
        '
        'Grid_01
        '
        Me.Grid_01.AllowUserToAddRows = False
        Me.Grid_01.AllowUserToDeleteRows = False
        Me.Grid_01.AllowUserToResizeColumns = False
        Me.Grid_01.AllowUserToResizeRows = False
        Me.Grid_01.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Grid_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grid_01.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Grid_01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.Grid_01.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_01.ColumnHeadersHeight = 24
        Me.Grid_01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid_01.ColumnHeadersVisible = False
        Me.Grid_01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_01, Me.Column_02})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.FormatProvider = New System.Globalization.CultureInfo("en-US")
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_01.DefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_01.EnableHeadersVisualStyles = False
        Me.Grid_01.Location = New System.Drawing.Point(0, 0)
        Me.Grid_01.Margin = New System.Windows.Forms.Padding(0)
        Me.Grid_01.MultiSelect = False
        Me.Grid_01.Name = "Grid_01"
        Me.Grid_01.ReadOnly = True
        Me.Grid_01.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_01.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_01.RowHeadersVisible = False
        Me.Grid_01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Grid_01.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_01.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Grid_01.RowTemplate.Height = 44
        Me.Grid_01.RowTemplate.ReadOnly = True
        Me.Grid_01.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_01.Size = New System.Drawing.Size(250, 612)
        Me.Grid_01.TabIndex = 213
        Me.Grid_01.VirtualMode = True
        '
        'Column_01
        '
        Me.Column_01.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column_01.HeaderText = ""
        Me.Column_01.Name = "Column_01"
        Me.Column_01.ReadOnly = True
        Me.Column_01.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_01.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_01.Width = 22
        '
        'Column_02
        '
        Me.Column_02.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_02.FillWeight = 400.0!
        Me.Column_02.HeaderText = "서버 목록"
        Me.Column_02.Name = "Column_02"
        Me.Column_02.ReadOnly = True
        Me.Column_02.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_02.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel_07
        '
        Me.Panel_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_07.Controls.Add(Me.Ux_03)
        Me.Panel_07.Controls.Add(Me.Ux_02)
        Me.Panel_07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_07.Location = New System.Drawing.Point(0, 612)
        Me.Panel_07.Name = "Panel_07"
        Me.Panel_07.Size = New System.Drawing.Size(250, 26)
        Me.Panel_07.TabIndex = 216
        '
        'Panel_02
        '
        Me.Panel_02.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel_02.Controls.Add(Me.Ux_01)
        Me.Panel_02.Controls.Add(Me.Ux_04)
        Me.Panel_02.Controls.Add(Me.Label_08)
        Me.Panel_02.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_02.Location = New System.Drawing.Point(0, 0)
        Me.Panel_02.Name = "Panel_02"
        Me.Panel_02.Size = New System.Drawing.Size(1218, 26)
        Me.Panel_02.TabIndex = 3
        '
        'Label_08
        '
        Me.Label_08.AutoSize = True
        Me.Label_08.BackColor = System.Drawing.Color.Transparent
        Me.Label_08.ForeColor = System.Drawing.Color.White
        Me.Label_08.Location = New System.Drawing.Point(10, 8)
        Me.Label_08.Name = "Label_08"
        Me.Label_08.Size = New System.Drawing.Size(25, 12)
        Me.Label_08.TabIndex = 3
        Me.Label_08.Text = "     "
        '
        'Timer_01
        '
        Me.Timer_01.Interval = 500
        '
        'Save_01
        '
        Me.Save_01.Filter = "비트맵 (*.bmp)|*.bmp"
        '
        'Ux_03
        '
        Me.Ux_03.BackColor = System.Drawing.Color.DodgerBlue
        Me.Ux_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_03.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ux_03.ForeColor = System.Drawing.Color.White
        Me.Ux_03.Location = New System.Drawing.Point(60, 0)
        Me.Ux_03.Name = "Ux_03"
        Me.Ux_03.Size = New System.Drawing.Size(60, 26)
        Me.Ux_03.TabIndex = 354
        Me.Ux_03.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_03.UxIcon = Nothing
        Me.Ux_03.UxImage = Nothing
        Me.Ux_03.UxLeave = System.Drawing.Color.DodgerBlue
        Me.Ux_03.UxOver = System.Drawing.Color.DodgerBlue
        Me.Ux_03.UxText = "해제"
        Me.Ux_03.UxUp = System.Drawing.Color.DodgerBlue
        '
        'Ux_02
        '
        Me.Ux_02.BackColor = System.Drawing.Color.DodgerBlue
        Me.Ux_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_02.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ux_02.ForeColor = System.Drawing.Color.White
        Me.Ux_02.Location = New System.Drawing.Point(0, 0)
        Me.Ux_02.Name = "Ux_02"
        Me.Ux_02.Size = New System.Drawing.Size(60, 26)
        Me.Ux_02.TabIndex = 353
        Me.Ux_02.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_02.UxIcon = Nothing
        Me.Ux_02.UxImage = Nothing
        Me.Ux_02.UxLeave = System.Drawing.Color.DodgerBlue
        Me.Ux_02.UxOver = System.Drawing.Color.DodgerBlue
        Me.Ux_02.UxText = "연결"
        Me.Ux_02.UxUp = System.Drawing.Color.DodgerBlue
        '
        'Ux_01
        '
        Me.Ux_01.BackColor = System.Drawing.Color.DodgerBlue
        Me.Ux_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_01.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_01.ForeColor = System.Drawing.Color.White
        Me.Ux_01.Location = New System.Drawing.Point(1098, 0)
        Me.Ux_01.Name = "Ux_01"
        Me.Ux_01.Size = New System.Drawing.Size(60, 26)
        Me.Ux_01.TabIndex = 356
        Me.Ux_01.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_01.UxIcon = Nothing
        Me.Ux_01.UxImage = Nothing
        Me.Ux_01.UxLeave = System.Drawing.Color.DodgerBlue
        Me.Ux_01.UxOver = System.Drawing.Color.DodgerBlue
        Me.Ux_01.UxText = "캡쳐"
        Me.Ux_01.UxUp = System.Drawing.Color.DodgerBlue
        '
        'Ux_04
        '
        Me.Ux_04.BackColor = System.Drawing.Color.DodgerBlue
        Me.Ux_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_04.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_04.ForeColor = System.Drawing.Color.White
        Me.Ux_04.Location = New System.Drawing.Point(1158, 0)
        Me.Ux_04.Name = "Ux_04"
        Me.Ux_04.Size = New System.Drawing.Size(60, 26)
        Me.Ux_04.TabIndex = 355
        Me.Ux_04.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_04.UxIcon = Nothing
        Me.Ux_04.UxImage = Nothing
        Me.Ux_04.UxLeave = System.Drawing.Color.DodgerBlue
        Me.Ux_04.UxOver = System.Drawing.Color.DodgerBlue
        Me.Ux_04.UxText = "확장"
        Me.Ux_04.UxUp = System.Drawing.Color.DodgerBlue
        '
        'Form_xControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1230, 676)
        Me.Controls.Add(Me.Panel_01)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form_xControl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel_01.ResumeLayout(False)
        Me.Panel_03.ResumeLayout(False)
        Me.Panel_04.ResumeLayout(False)
        Me.Panel_06.ResumeLayout(False)
        CType(Me.Grid_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_07.ResumeLayout(False)
        Me.Panel_02.ResumeLayout(False)
        Me.Panel_02.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Panel_03 As System.Windows.Forms.Panel
    Friend WithEvents Panel_02 As System.Windows.Forms.Panel
    Friend WithEvents Label_08 As System.Windows.Forms.Label
    Friend WithEvents Grid_01 As System.Windows.Forms.DataGridView
    Friend WithEvents Column_01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ux_02 As Ux_Button
    Friend WithEvents Timer_01 As System.Windows.Forms.Timer
    Friend WithEvents Save_01 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Ux_04 As Ux_Button
    Friend WithEvents Panel_06 As System.Windows.Forms.Panel
    Friend WithEvents Panel_07 As System.Windows.Forms.Panel
    Friend WithEvents Ux_03 As Ux_Button
    Friend WithEvents Ux_01 As Ux_Button
    Friend WithEvents Panel_04 As System.Windows.Forms.Panel
    Friend WithEvents Panel_05 As System.Windows.Forms.Panel
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Label_01 As System.Windows.Forms.Label
End Class
