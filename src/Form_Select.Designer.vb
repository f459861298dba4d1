<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Select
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
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel_Out = New System.Windows.Forms.Panel()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Grid_01 = New System.Windows.Forms.DataGridView()
        Me.Column_01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_Up = New System.Windows.Forms.Panel()
        Me.Ux_Close = New Ux_Button()
        Me.Label_Up = New System.Windows.Forms.Label()
        Me.Panel_Out.SuspendLayout()
        Me.Panel_01.SuspendLayout()
        CType(Me.Grid_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Up.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Out
        '
        Me.Panel_Out.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Out.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Out.Controls.Add(Me.Panel_01)
        Me.Panel_Out.Controls.Add(Me.Panel_Up)
        Me.Panel_Out.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(396, 276)
        Me.Panel_Out.TabIndex = 104
        '
        'Panel_01
        '
        Me.Panel_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Panel_01.Controls.Add(Me.Grid_01)
        Me.Panel_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_01.Location = New System.Drawing.Point(0, 32)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(396, 244)
        Me.Panel_01.TabIndex = 314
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
        Me.Grid_01.EnableHeadersVisualStyles = False
        Me.Grid_01.Location = New System.Drawing.Point(-1, 0)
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
        Me.Grid_01.RowTemplate.Height = 24
        Me.Grid_01.RowTemplate.ReadOnly = True
        Me.Grid_01.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_01.Size = New System.Drawing.Size(397, 244)
        Me.Grid_01.TabIndex = 211
        '
        'Column_01
        '
        Me.Column_01.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column_01.HeaderText = ""
        Me.Column_01.Name = "Column_01"
        Me.Column_01.ReadOnly = True
        Me.Column_01.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_01.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_01.Width = 5
        '
        'Column_02
        '
        Me.Column_02.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_02.HeaderText = ""
        Me.Column_02.Name = "Column_02"
        Me.Column_02.ReadOnly = True
        Me.Column_02.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_02.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Panel_Up
        '
        Me.Panel_Up.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_Up.Controls.Add(Me.Ux_Close)
        Me.Panel_Up.Controls.Add(Me.Label_Up)
        Me.Panel_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Up.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Up.Name = "Panel_Up"
        Me.Panel_Up.Size = New System.Drawing.Size(396, 32)
        Me.Panel_Up.TabIndex = 316
        '
        'Ux_Close
        '
        Me.Ux_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_Close.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Ux_Close.BackgroundImage = Global.Resource_UI.닫기
        Me.Ux_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Close.ForeColor = System.Drawing.Color.White
        Me.Ux_Close.Location = New System.Drawing.Point(364, 0)
        Me.Ux_Close.Name = "Ux_Close"
        Me.Ux_Close.Size = New System.Drawing.Size(32, 32)
        Me.Ux_Close.TabIndex = 126
        Me.Ux_Close.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Close.UxIcon = Nothing
        Me.Ux_Close.UxImage = Global.Resource_UI.닫기
        Me.Ux_Close.UxLeave = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Ux_Close.UxOver = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Ux_Close.UxText = ""
        Me.Ux_Close.UxUp = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        '
        'Label_Up
        '
        Me.Label_Up.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Up.BackColor = System.Drawing.Color.Transparent
        Me.Label_Up.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Up.ForeColor = System.Drawing.Color.White
        Me.Label_Up.Location = New System.Drawing.Point(31, 11)
        Me.Label_Up.Name = "Label_Up"
        Me.Label_Up.Size = New System.Drawing.Size(334, 12)
        Me.Label_Up.TabIndex = 95
        Me.Label_Up.Text = ".."
        Me.Label_Up.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form_Select
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(400, 280)
        Me.Controls.Add(Me.Panel_Out)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Form_Select"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".."
        Me.Panel_Out.ResumeLayout(False)
        Me.Panel_01.ResumeLayout(False)
        CType(Me.Grid_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Up.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Out As System.Windows.Forms.Panel
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Grid_01 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_Up As System.Windows.Forms.Panel
    Friend WithEvents Label_Up As System.Windows.Forms.Label
    Friend WithEvents Column_01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ux_Close As Ux_Button
End Class
