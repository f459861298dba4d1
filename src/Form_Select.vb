Imports System.ComponentModel

''' <summary>
''' Shows the strings a caller places in List as a pick list and reports the choice through Result.
''' On Load, each string is wrapped in a BindInfo and added to Bind_Data, which is the grid's data
''' source, so a grid row index is also an index into Bind_Data. Enter or a double-click copies the
''' current row's text into Result and closes the form. Escape or the close button empties Result
''' and closes it. Rows are painted by hand: a gray outline per row and custom cell fill and text.
''' </summary>
Public Class Form_Select

    Public Result As String = String.Empty

    ''' <summary>
    ''' Must be assigned before the form loads, because Load loops over it with For Each.
    ''' </summary>
    Public List() As String = Nothing

    Private Structure BindInfo
        Dim Data As String
    End Structure

    ''' <summary>
    ''' The key and click handlers rely on row index equalling list index to map CurrentRow back to
    ''' its text.
    ''' </summary>
    Private Bind_Data As New BindingList(Of BindInfo)

    Private Sub Form_Select_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        xMemory()
        Dispose()
    End Sub

    Private Sub Form_Select_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Result = String.Empty
            Me.Close()
        End If
    End Sub

    Private Sub Panel_Up_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_Up.MouseMove, Label_Up.MouseMove
        If e.Button = MouseButtons.Left Then : xDrag(Me.Handle) : End If
    End Sub

    Private Sub Form_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = Resource_UI.Icon
        TopMost = Form_Main.TopMost

        ' Binding comes first, so the list's change notifications add a grid row for each entry as
        ' it is added.
        Grid_01.DataSource = Bind_Data
        Bind_Data.Clear()

        For Each iData In List
            Dim BindInfo As BindInfo
            BindInfo.Data = iData
            Bind_Data.Add(BindInfo)
        Next
    End Sub

    Private Sub Grid_01_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid_01.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' With no rows or no current row, Result stays as it is and the dialog stays open.
            If Bind_Data.Count = 0 OrElse Grid_01.CurrentRow Is Nothing Then Return
            Result = Bind_Data(Grid_01.CurrentRow.Index).Data
            Close()

        End If
    End Sub

    Private Sub Grid_01_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid_01.CellDoubleClick
        If Bind_Data.Count = 0 Then Return
        Result = Bind_Data(Grid_01.CurrentRow.Index).Data
        Close()
    End Sub

    Private Sub Data_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid_01.RowPostPaint
        Dim RowPen As Pen = New Pen(Color.FromArgb(80, 80, 80))
        ' CellBorderStyle is None, so this outline is the only separator between rows.
        e.Graphics.DrawRectangle(RowPen, e.RowBounds)
        RowPen.Dispose()
    End Sub

    Private Sub Grid_01_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles Grid_01.CellPainting
        If e.RowIndex < 0 Then Exit Sub

        With e.Graphics

            Dim ForeColor As Color = IIf((e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected, Color.White, Color.White)
            Dim BackColor As Color = IIf((e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected, Color.Orange, Color.FromArgb(98, 98, 98))
            Dim Font = New Font("굴림", 9)

            Dim X = e.CellBounds.Left + e.CellStyle.Padding.Left
            ' With zero padding in a 24-pixel row, the text box runs from row top plus 7 to plus
            ' 19, centering one 9-point line.
            Dim Y = e.CellBounds.Top + e.CellStyle.Padding.Top + 7
            Dim W = e.CellBounds.Width - (e.CellStyle.Padding.Left + e.CellStyle.Padding.Right)
            Dim H = e.CellStyle.Padding.Top + e.CellStyle.Padding.Bottom + 12

            Using BackBrush As New SolidBrush(BackColor)
                .FillRectangle(BackBrush, e.CellBounds)
            End Using

            ' Only column 1 gets text; column 0 is a 5-pixel strip that gets just the background
            ' fill.
            Select Case e.ColumnIndex
                Case 1
                    TextRenderer.DrawText(e.Graphics, Bind_Data(e.RowIndex).Data, Font, New Rectangle(X, Y, W, H), ForeColor, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)
            End Select
            Font.Dispose()

            ' Suppresses the grid's default cell painting, so only the custom fill and text
            ' appear.
            e.Handled = True

        End With

    End Sub

    Private Sub Ux_Close_UxClick(sender As Object) Handles Ux_Close.UxClick
        Result = String.Empty
        Me.Close()
    End Sub
End Class
