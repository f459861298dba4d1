<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Message
    Inherits Form_Quetion

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Ux_Cancel
        '
        Me.Ux_Cancel.Visible = False
        '
        'Ux_Ok
        '
        Me.Ux_Ok.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Form_Message
        '
        Me.Name = "Form_Message"
        Me.ResumeLayout(False)

    End Sub
End Class
