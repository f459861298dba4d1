<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_xServer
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
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Panel_05 = New System.Windows.Forms.Panel()
        Me.Text_04 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel_04 = New System.Windows.Forms.Panel()
        Me.Text_03 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel_03 = New System.Windows.Forms.Panel()
        Me.Text_02 = New System.Windows.Forms.TextBox()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Ux_01 = New Ux_Button()
        Me.Ux_02 = New Ux_Button()
        Me.Ux_03 = New Ux_Button()
        Me.Ux_04 = New Ux_Button()
        Me.Panel_06 = New System.Windows.Forms.Panel()
        Me.Grid_01 = New System.Windows.Forms.DataGridView()
        Me.Column_01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_07 = New System.Windows.Forms.Panel()
        Me.Label_04 = New System.Windows.Forms.Label()
        Me.Panel_02 = New System.Windows.Forms.Panel()
        Me.Text_01 = New System.Windows.Forms.TextBox()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Label_00 = New System.Windows.Forms.Label()
        Me.Panel_01.SuspendLayout()
        Me.Panel_05.SuspendLayout()
        Me.Panel_04.SuspendLayout()
        Me.Panel_03.SuspendLayout()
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
        Me.Panel_01.Controls.Add(Me.Label_00)
        Me.Panel_01.Controls.Add(Me.Panel_05)
        Me.Panel_01.Controls.Add(Me.Label1)
        Me.Panel_01.Controls.Add(Me.Panel_04)
        Me.Panel_01.Controls.Add(Me.Label2)
        Me.Panel_01.Controls.Add(Me.Panel_03)
        Me.Panel_01.Controls.Add(Me.Label_02)
        Me.Panel_01.Controls.Add(Me.Ux_01)
        Me.Panel_01.Controls.Add(Me.Ux_02)
        Me.Panel_01.Controls.Add(Me.Ux_03)
        Me.Panel_01.Controls.Add(Me.Ux_04)
        Me.Panel_01.Controls.Add(Me.Panel_06)
        Me.Panel_01.Controls.Add(Me.Panel_02)
        Me.Panel_01.Controls.Add(Me.Label_01)
        Me.Panel_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_01.Location = New System.Drawing.Point(0, 0)
        Me.Panel_01.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(1230, 476)
        Me.Panel_01.TabIndex = 191
        '
        'Panel_05
        '
        Me.Panel_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_05.Controls.Add(Me.Text_04)
        Me.Panel_05.Location = New System.Drawing.Point(480, 72)
        Me.Panel_05.Name = "Panel_05"
        Me.Panel_05.Size = New System.Drawing.Size(180, 26)
        Me.Panel_05.TabIndex = 3
        '
        'Text_04
        '
        Me.Text_04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_04.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_04.ForeColor = System.Drawing.Color.White
        Me.Text_04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Text_04.Location = New System.Drawing.Point(6, 8)
        Me.Text_04.MaxLength = 64
        Me.Text_04.Name = "Text_04"
        Me.Text_04.Size = New System.Drawing.Size(170, 14)
        Me.Text_04.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(370, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 328
        Me.Label1.Text = "패스워드:"
        '
        'Panel_04
        '
        Me.Panel_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_04.Controls.Add(Me.Text_03)
        Me.Panel_04.Location = New System.Drawing.Point(150, 72)
        Me.Panel_04.Name = "Panel_04"
        Me.Panel_04.Size = New System.Drawing.Size(180, 26)
        Me.Panel_04.TabIndex = 2
        '
        'Text_03
        '
        Me.Text_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_03.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_03.ForeColor = System.Drawing.Color.White
        Me.Text_03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Text_03.Location = New System.Drawing.Point(6, 8)
        Me.Text_03.MaxLength = 64
        Me.Text_03.Name = "Text_03"
        Me.Text_03.Size = New System.Drawing.Size(170, 14)
        Me.Text_03.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(40, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 12)
        Me.Label2.TabIndex = 327
        Me.Label2.Text = "아이디:"
        '
        'Panel_03
        '
        Me.Panel_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_03.Controls.Add(Me.Text_02)
        Me.Panel_03.Location = New System.Drawing.Point(480, 32)
        Me.Panel_03.Name = "Panel_03"
        Me.Panel_03.Size = New System.Drawing.Size(180, 26)
        Me.Panel_03.TabIndex = 1
        '
        'Text_02
        '
        Me.Text_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_02.ForeColor = System.Drawing.Color.White
        Me.Text_02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Text_02.Location = New System.Drawing.Point(6, 8)
        Me.Text_02.MaxLength = 15
        Me.Text_02.Name = "Text_02"
        Me.Text_02.Size = New System.Drawing.Size(170, 14)
        Me.Text_02.TabIndex = 3
        '
        'Label_02
        '
        Me.Label_02.AutoSize = True
        Me.Label_02.BackColor = System.Drawing.Color.Transparent
        Me.Label_02.ForeColor = System.Drawing.Color.White
        Me.Label_02.Location = New System.Drawing.Point(370, 40)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(45, 12)
        Me.Label_02.TabIndex = 324
        Me.Label_02.Text = "아이피:"
        '
        'Ux_01
        '
        Me.Ux_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ux_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_01.ForeColor = System.Drawing.Color.White
        Me.Ux_01.Location = New System.Drawing.Point(998, 150)
        Me.Ux_01.Name = "Ux_01"
        Me.Ux_01.Size = New System.Drawing.Size(52, 30)
        Me.Ux_01.TabIndex = 7
        Me.Ux_01.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_01.UxIcon = Nothing
        Me.Ux_01.UxImage = Nothing
        Me.Ux_01.UxLeave = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_01.UxOver = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Ux_01.UxText = "새로"
        Me.Ux_01.UxUp = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        '
        'Ux_02
        '
        Me.Ux_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ux_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_02.ForeColor = System.Drawing.Color.White
        Me.Ux_02.Location = New System.Drawing.Point(1056, 150)
        Me.Ux_02.Name = "Ux_02"
        Me.Ux_02.Size = New System.Drawing.Size(52, 30)
        Me.Ux_02.TabIndex = 8
        Me.Ux_02.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_02.UxIcon = Nothing
        Me.Ux_02.UxImage = Nothing
        Me.Ux_02.UxLeave = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_02.UxOver = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Ux_02.UxText = "조회"
        Me.Ux_02.UxUp = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        '
        'Ux_03
        '
        Me.Ux_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ux_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_03.ForeColor = System.Drawing.Color.White
        Me.Ux_03.Location = New System.Drawing.Point(1114, 150)
        Me.Ux_03.Name = "Ux_03"
        Me.Ux_03.Size = New System.Drawing.Size(52, 30)
        Me.Ux_03.TabIndex = 9
        Me.Ux_03.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_03.UxIcon = Nothing
        Me.Ux_03.UxImage = Nothing
        Me.Ux_03.UxLeave = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_03.UxOver = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Ux_03.UxText = "저장"
        Me.Ux_03.UxUp = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        '
        'Ux_04
        '
        Me.Ux_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ux_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_04.ForeColor = System.Drawing.Color.White
        Me.Ux_04.Location = New System.Drawing.Point(1172, 150)
        Me.Ux_04.Name = "Ux_04"
        Me.Ux_04.Size = New System.Drawing.Size(52, 30)
        Me.Ux_04.TabIndex = 10
        Me.Ux_04.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_04.UxIcon = Nothing
        Me.Ux_04.UxImage = Nothing
        Me.Ux_04.UxLeave = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_04.UxOver = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Ux_04.UxText = "삭제"
        Me.Ux_04.UxUp = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        '
        'Panel_06
        '
        Me.Panel_06.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Panel_06.Controls.Add(Me.Grid_01)
        Me.Panel_06.Controls.Add(Me.Panel_07)
        Me.Panel_06.Location = New System.Drawing.Point(6, 186)
        Me.Panel_06.Name = "Panel_06"
        Me.Panel_06.Size = New System.Drawing.Size(1218, 284)
        Me.Panel_06.TabIndex = 313
        '
        'Grid_01
        '
        Me.Grid_01.AllowUserToAddRows = False
        Me.Grid_01.AllowUserToDeleteRows = False
        Me.Grid_01.AllowUserToResizeColumns = False
        Me.Grid_01.AllowUserToResizeRows = False
        Me.Grid_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_01.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Grid_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grid_01.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Grid_01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.Grid_01.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle30.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.Grid_01.ColumnHeadersHeight = 26
        Me.Grid_01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid_01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_01, Me.Column_02, Me.Column_03, Me.Column_04, Me.Column_05})
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.FormatProvider = New System.Globalization.CultureInfo("en-US")
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_01.DefaultCellStyle = DataGridViewCellStyle31
        Me.Grid_01.EnableHeadersVisualStyles = False
        Me.Grid_01.Location = New System.Drawing.Point(-1, 0)
        Me.Grid_01.Margin = New System.Windows.Forms.Padding(0)
        Me.Grid_01.MultiSelect = False
        Me.Grid_01.Name = "Grid_01"
        Me.Grid_01.ReadOnly = True
        Me.Grid_01.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_01.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.Grid_01.RowHeadersVisible = False
        Me.Grid_01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle33.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Grid_01.RowsDefaultCellStyle = DataGridViewCellStyle33
        Me.Grid_01.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Grid_01.RowTemplate.Height = 24
        Me.Grid_01.RowTemplate.ReadOnly = True
        Me.Grid_01.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_01.Size = New System.Drawing.Size(1219, 258)
        Me.Grid_01.TabIndex = 210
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
        Me.Column_02.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle34.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Column_02.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column_02.FillWeight = 430.0!
        Me.Column_02.HeaderText = "서버 이름"
        Me.Column_02.Name = "Column_02"
        Me.Column_02.ReadOnly = True
        Me.Column_02.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_02.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_02.Width = 220
        '
        'Column_03
        '
        Me.Column_03.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column_03.HeaderText = "아이피"
        Me.Column_03.Name = "Column_03"
        Me.Column_03.ReadOnly = True
        Me.Column_03.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_03.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_03.Width = 220
        '
        'Column_04
        '
        Me.Column_04.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column_04.HeaderText = "아이디"
        Me.Column_04.Name = "Column_04"
        Me.Column_04.ReadOnly = True
        Me.Column_04.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_04.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_04.Width = 220
        '
        'Column_05
        '
        Me.Column_05.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_05.HeaderText = "패스워드"
        Me.Column_05.MinimumWidth = 20
        Me.Column_05.Name = "Column_05"
        Me.Column_05.ReadOnly = True
        Me.Column_05.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_05.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel_07
        '
        Me.Panel_07.BackColor = System.Drawing.Color.SlateGray
        Me.Panel_07.Controls.Add(Me.Label_04)
        Me.Panel_07.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_07.Location = New System.Drawing.Point(0, 258)
        Me.Panel_07.Name = "Panel_07"
        Me.Panel_07.Size = New System.Drawing.Size(1218, 26)
        Me.Panel_07.TabIndex = 209
        '
        'Label_04
        '
        Me.Label_04.AutoSize = True
        Me.Label_04.BackColor = System.Drawing.Color.Transparent
        Me.Label_04.ForeColor = System.Drawing.Color.White
        Me.Label_04.Location = New System.Drawing.Point(6, 8)
        Me.Label_04.Name = "Label_04"
        Me.Label_04.Size = New System.Drawing.Size(25, 12)
        Me.Label_04.TabIndex = 1
        Me.Label_04.Text = "     "
        '
        'Panel_02
        '
        Me.Panel_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_02.Controls.Add(Me.Text_01)
        Me.Panel_02.Location = New System.Drawing.Point(150, 32)
        Me.Panel_02.Name = "Panel_02"
        Me.Panel_02.Size = New System.Drawing.Size(180, 26)
        Me.Panel_02.TabIndex = 0
        '
        'Text_01
        '
        Me.Text_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_01.ForeColor = System.Drawing.Color.White
        Me.Text_01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Text_01.Location = New System.Drawing.Point(6, 8)
        Me.Text_01.MaxLength = 64
        Me.Text_01.Name = "Text_01"
        Me.Text_01.Size = New System.Drawing.Size(170, 14)
        Me.Text_01.TabIndex = 2
        '
        'Label_01
        '
        Me.Label_01.AutoSize = True
        Me.Label_01.BackColor = System.Drawing.Color.Transparent
        Me.Label_01.ForeColor = System.Drawing.Color.White
        Me.Label_01.Location = New System.Drawing.Point(40, 40)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(61, 12)
        Me.Label_01.TabIndex = 311
        Me.Label_01.Text = "서버 이름:"
        '
        'Label_00
        '
        Me.Label_00.AutoSize = True
        Me.Label_00.BackColor = System.Drawing.Color.Transparent
        Me.Label_00.ForeColor = System.Drawing.Color.White
        Me.Label_00.Location = New System.Drawing.Point(707, 40)
        Me.Label_00.Name = "Label_00"
        Me.Label_00.Size = New System.Drawing.Size(13, 12)
        Me.Label_00.TabIndex = 329
        Me.Label_00.Text = ".."
        Me.Label_00.Visible = False
        '
        'Form_xServer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1230, 476)
        Me.Controls.Add(Me.Panel_01)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form_xServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel_01.ResumeLayout(False)
        Me.Panel_01.PerformLayout()
        Me.Panel_05.ResumeLayout(False)
        Me.Panel_05.PerformLayout()
        Me.Panel_04.ResumeLayout(False)
        Me.Panel_04.PerformLayout()
        Me.Panel_03.ResumeLayout(False)
        Me.Panel_03.PerformLayout()
        Me.Panel_06.ResumeLayout(False)
        CType(Me.Grid_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_07.ResumeLayout(False)
        Me.Panel_07.PerformLayout()
        Me.Panel_02.ResumeLayout(False)
        Me.Panel_02.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Panel_03 As System.Windows.Forms.Panel
    Friend WithEvents Text_02 As System.Windows.Forms.TextBox
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Ux_01 As Ux_Button
    Friend WithEvents Ux_02 As Ux_Button
    Friend WithEvents Ux_03 As Ux_Button
    Friend WithEvents Ux_04 As Ux_Button
    Friend WithEvents Panel_06 As System.Windows.Forms.Panel
    Friend WithEvents Grid_01 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_07 As System.Windows.Forms.Panel
    Friend WithEvents Label_04 As System.Windows.Forms.Label
    Friend WithEvents Panel_02 As System.Windows.Forms.Panel
    Friend WithEvents Text_01 As System.Windows.Forms.TextBox
    Friend WithEvents Label_01 As System.Windows.Forms.Label
    Friend WithEvents Panel_05 As System.Windows.Forms.Panel
    Friend WithEvents Text_04 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_04 As System.Windows.Forms.Panel
    Friend WithEvents Text_03 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Column_01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label_00 As System.Windows.Forms.Label
End Class
