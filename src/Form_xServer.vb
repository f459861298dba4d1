' Manages the server records (name, IP, ID, password) kept in table TB_Server. Search reads every
' row into List_01, which is bound to Grid_01, and selecting a grid row copies that record into
' the text boxes and its xNo key into Label_00. Save inserts a new row when Label_00 is empty and
' otherwise updates the row with that xNo; Delete removes it. After a save or delete, the form
' reloads its own list and then calls Form_xControl.Search. The grid cells are drawn by hand from
' List_01.
Imports System.ComponentModel

Public Class Form_xServer
    ''' <summary>
    ''' Bound to Grid_01 and indexed by grid row index in the paint and selection handlers, so its
    ''' order must match the grid rows. Search empties and refills it.
    ''' </summary>
    Public List_01 As New BindingList(Of ServerType)

    Private Sub Form_xServer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 그리드 : 출력
        Grid_01.DataSource = List_01
        ' 더블 버퍼 : 설정

        DoubleBuffer(Panel_01)
        DoubleBuffer(Grid_01)
    End Sub

    ''' <summary>
    ''' Label_00 holds the selected record's xNo, so emptying it puts the next save into insert
    ''' mode.
    ''' </summary>
    Public Sub Clear()
        Label_00.Text = String.Empty
        Text_01.Text = String.Empty
        Text_02.Text = String.Empty
        Text_03.Text = String.Empty
        Text_04.Text = String.Empty

        Text_01.Focus()
    End Sub

    ''' <summary>
    ''' Clearing the form means the next save inserts a new record instead of updating one.
    ''' </summary>
    Private Sub Ux_01_UxClick(sender As Object) Handles Ux_01.UxClick
        ' 새로 버튼 클릭
        Clear()

    End Sub

    Private Sub Ux_02_UxClick(sender As Object) Handles Ux_02.UxClick
        ' 조회 버튼 클릭
        Search()
    End Sub

    ''' <summary>
    ''' Each field is trimmed and checked in order. The first empty one shows its message and
    ''' returns before any connection is opened.
    ''' </summary>
    Public Sub Ux_03_UxClick(sender As Object) Handles Ux_03.UxClick
        ' 저장 버튼 클릭

        ' 예외 처리
        If Trim(Text_01.Text) = "" Then
            ShowMessage(Me, "알림", "서버 이름이 없습니다.", "", True)
            Exit Sub
        End If

        If Trim(Text_02.Text) = "" Then
            ShowMessage(Me, "알림", "서버 아이피가 없습니다.", "", True)
            Exit Sub
        End If

        If Trim(Text_03.Text) = "" Then
            ShowMessage(Me, "알림", "서버 아이디가 없습니다.", "", True)
            Exit Sub
        End If

        If Trim(Text_04.Text) = "" Then
            ShowMessage(Me, "알림", "서버 패스워드가 없습니다.", "", True)
            Exit Sub
        End If

        Dim Data_01 As New Class_Data

        If Data_01.Connect = True Then
            ' An empty Label_00 means no row is selected, so this is an Insert. Otherwise it is an
            ' Update keyed on that xNo. Single quotes are doubled inside the literals, so O'Neil
            ' is sent as O''Neil.
            If Label_00.Text = "" Then
                ' 저장
                If Data_01.Execute("Insert Into TB_Server (xName, xIp, xId, xPass) Values ('" & Trim(Text_01.Text).Replace("'", "''") & "', '" & Trim(Text_02.Text).Replace("'", "''") & "', '" & Trim(Text_03.Text).Replace("'", "''") & "', '" & Trim(Text_04.Text).Replace("'", "''") & "')") = True Then
                    ShowMessage(Me, "알림", "데이터를 저장했습니다.", "", True)
                Else
                    ShowMessage(Me, "알림", "데이터 저장을 실패했습니다.", "", True)
                End If
            Else
                ' 수정
                If Data_01.Execute("Update TB_Server Set xName = '" & Trim(Text_01.Text).Replace("'", "''") & "', xIp = '" & Trim(Text_02.Text).Replace("'", "''") & "', xId = '" & Trim(Text_03.Text).Replace("'", "''") & "', xPass = '" & Trim(Text_04.Text).Replace("'", "''") & "' Where xNo = " & Trim(Label_00.Text) & "") = True Then
                    ShowMessage(Me, "알림", "데이터를 수정했습니다.", "", True)
                Else
                    ShowMessage(Me, "알림", "데이터 수정을 실패했습니다.", "", True)
                End If
            End If
        Else
            ShowMessage(Me, "알림", "데이터베이스에 연결할 수 없습니다.", "", True)
        End If

        ' Reached whether or not Connect succeeded. The Search call below also runs Clear, which
        ' returns the form to insert mode.
        Data_01.Exit()

        ' 조회 버튼 클릭 : 이벤트
        Search()

        ' 제어 : 새로고침
        Form_xControl.Search()
    End Sub

    ''' <summary>
    ''' Needs a selected row (Label_00 not empty) and a confirmed question. ShowQuestion returning
    ''' False ends the handler without connecting.
    ''' </summary>
    Private Sub Ux_04_UxClick(sender As Object) Handles Ux_04.UxClick
        ' 삭제 버튼 클릭
        If Trim(Label_00.Text) = "" Then
            ShowMessage(Me, "알림", "삭제할 서버를 선택하세요.", "", True)
            Exit Sub
        End If

        If ShowQuestion(Me, "알림", "선택한 서버 정보를 삭제합니다.", "", True) = False Then Exit Sub

        Dim Data_01 As New Class_Data

        If Data_01.Connect = True Then
            If Data_01.Execute("Delete From TB_Server Where xNo = " & Trim(Label_00.Text) & "") = True Then
                ShowMessage(Me, "알림", "데이터를 삭제했습니다.", "", True)
            Else
                ShowMessage(Me, "알림", "데이터 삭제를 실패했습니다.", "", True)
            End If
        Else
            ShowMessage(Me, "알림", "데이터베이스에 연결할 수 없습니다.", "", True)
        End If

        Data_01.Exit()

        ' 조회 버튼 클릭 : 이벤트
        Search()

        ' 제어 : 새로고침
        Form_xControl.Search()
    End Sub

    ''' <summary>
    ''' Shared by four panels. Each one gets a dashed border around its client area.
    ''' </summary>
    Private Sub Panel_Paint(sender As Object, e As PaintEventArgs) Handles Panel_05.Paint, Panel_04.Paint, Panel_03.Paint, Panel_02.Paint
        With e.Graphics
            ControlPaint.DrawBorder(e.Graphics, sender.ClientRectangle, Color.FromArgb(91, 106, 125), ButtonBorderStyle.Dashed)
        End With
    End Sub

    ''' <summary>
    ''' Runs after the cells are painted and outlines the whole row.
    ''' </summary>
    Private Sub Data_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles Grid_01.RowPostPaint
        ' 데이터 : 행 마지막 작업
        Using Pen1 As New Pen(Color.FromArgb(80, 80, 80))
            e.Graphics.DrawRectangle(Pen1, e.RowBounds)
        End Using
    End Sub

    ''' <summary>
    ''' Only data rows (RowIndex &gt;= 0) are drawn here; header cells keep default painting. Text
    ''' comes from List_01 by RowIndex, not from the cell value. Setting e.Handled stops the grid
    ''' from painting over the result.
    ''' </summary>
    Private Sub Grid_01_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles Grid_01.CellPainting
        If e.RowIndex >= 0 Then
            With e.Graphics
                Dim Selected As Boolean = (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected
                Dim Fore As Color = IIf(Selected = True, Color.White, Color.White)
                Dim Back As Color = IIf(Selected = True, Color.FromArgb(51, 153, 255), Color.FromArgb(98, 98, 98))
                Dim Font1 As New Font("굴림", 9)
                ' For a cell at (0,20), width 100, with zero padding, the text box is Left 2, Top
                ' 27, Width 100, Height 12.
                Dim Left = e.CellBounds.Left + e.CellStyle.Padding.Left + 2
                Dim Top = e.CellBounds.Top + e.CellStyle.Padding.Top + 7
                Dim Width = e.CellBounds.Width - (e.CellStyle.Padding.Left + e.CellStyle.Padding.Right)
                Dim Height = e.CellStyle.Padding.Top + e.CellStyle.Padding.Bottom + 12

                ' 사각형 (색상) : 그리기
                Using Brush1 As New SolidBrush(Back)
                    .FillRectangle(Brush1, e.CellBounds)
                End Using

                Select Case e.ColumnIndex
                    Case 0 ' 상태
                        ' The status column shows its icon only on the selected row; other rows
                        ' show just the background.
                        If Selected = True Then
                            Dim p_01 As Bitmap = Resource_UI.상태_선택

                            ' White pixels become transparent before the image is drawn at 13×13.
                            p_01.MakeTransparent(Color.FromArgb(255, 255, 255))

                            ' 이미지 : 그리기
                            .DrawImage(p_01, Left + 4, Top - 1, 13, 13)
                            p_01.Dispose()
                        End If
                    Case 1 ' 데이터
                        ' 스트링 : 그리기
                        TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xName, Font1, New Rectangle(Left, Top, Width, Height), Fore, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)
                    Case 2 ' 데이터
                        ' 스트링 : 그리기
                        TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xIp, Font1, New Rectangle(Left, Top, Width, Height), Fore, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)
                    Case 3 ' 데이터
                        ' 스트링 : 그리기
                        TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xId, Font1, New Rectangle(Left, Top, Width, Height), Fore, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)
                    Case 4 ' 데이터
                        ' 스트링 : 그리기
                        TextRenderer.DrawText(e.Graphics, List_01(e.RowIndex).xPass, Font1, New Rectangle(Left, Top, Width, Height), Fore, TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.EndEllipsis)
                End Select
                Font1.Dispose()

                e.Handled = True
            End With
        End If
    End Sub

    ''' <summary>
    ''' Copies the current row into the editors. Filling Label_00 with xNo makes the next save an
    ''' update. Any exception, such as CurrentRow being Nothing, is ignored.
    ''' </summary>
    Private Sub Grid_01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid_01.CellClick
        ' 데이터 : 클릭
        If List_01.Count = 0 Then Exit Sub

        Try
            With List_01(Grid_01.CurrentRow.Index)
                Label_00.Text = .xNo
                Text_01.Text = .xName
                Text_02.Text = .xIp
                Text_03.Text = .xId
                Text_04.Text = .xPass
            End With
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same copy as the click handler, so moving the selection by keyboard also loads the record.
    ''' </summary>
    Private Sub Grid_01_SelectionChanged(sender As Object, e As EventArgs) Handles Grid_01.SelectionChanged
        ' 데이터 : 선택
        If List_01.Count = 0 Then Exit Sub

        Try
            With List_01(Grid_01.CurrentRow.Index)
                Label_00.Text = .xNo
                Text_01.Text = .xName
                Text_02.Text = .xIp
                Text_03.Text = .xId
                Text_04.Text = .xPass
            End With
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clear runs first, so after every reload no row is selected and the form is in insert mode.
    ''' </summary>
    Public Sub Search()
        Dim Data_01 As New Class_Data

        ' 지우기
        Clear()

        List_01.Clear()

        If Data_01.Connect = True Then
            Data_01.ExecuteRead("Select xNo, xName, xIp, xId, xPass From TB_Server Order by xName")
            ' Reads row by row until ReadNext returns False. Read(0) to Read(4) follow the column
            ' order of the Select above.
            Do Until Data_01.ReadNext = False
                Dim p_01 As New ServerType

                p_01.xNo = Data_01.Read(0)
                p_01.xName = Data_01.Read(1)
                p_01.xIp = Data_01.Read(2)
                p_01.xId = Data_01.Read(3)
                p_01.xPass = Data_01.Read(4)

                List_01.Add(p_01)
            Loop

            ' The "#,##0" format adds thousands separators, so 1234 shows as 1,234. If the
            ' connection fails, the list stays empty and this label keeps its old text.
            Label_04.Text = "데이터 : " & Format(List_01.Count, "#,##0")
        Else
            ShowMessage(Me, "알림", "데이터베이스에 연결할 수 없습니다.", "", True)
        End If

        ' Called on both the success and failure paths.
        Data_01.Exit()
    End Sub

End Class
