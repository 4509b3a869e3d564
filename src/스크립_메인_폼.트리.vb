Imports System
Imports System.Windows.Forms
Imports System.Linq
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports AForge.Imaging
Imports AForge.Imaging.Filters
Imports AForge.Imaging.ColorReduction

Imports sysanex.스크립_클래스_모듈
Imports sysanex.트리뷰_모듈
Imports sysanex.기본모듈
Imports sysanex.API_모듈

Partial Public Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form

#Region"기본선언"

    Dim V_루트노드 As C_TREENode


    '<<스크립트 포지션>>

    Public 마우스이동스크립트좌표 As Rectangle

    '<<MOUSE event>> 

    Private Sub 픽쳐박스_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseMove
        If 마우스눌림 = 2 Then
            If (Math.Abs(e.X - 마우스눌림위치.X) > 10) Or (Math.Abs(e.Y - 마우스눌림위치.Y) > 10) Then
                픽쳐박스.Cursor = Cursors.Hand
                무빙렉트 = New Rectangle(마우스눌림위치.X, 마우스눌림위치.Y, 노드크기.X, 노드크기.Y)
                마우스눌림 = 3
            End If
        End If
        If 마우스눌림 = 12 Then
            If (Math.Abs(e.X - 마우스눌림위치.X) > 5) Or (Math.Abs(e.Y - 마우스눌림위치.Y) > 5) Then
                마우스눌림 = 13
                픽쳐박스.Cursor = Cursors.NoMove2D
                마우스눌림위치 = New Rectangle(e.X, e.Y, 0, 0)
            End If
        End If
        If 마우스눌림 = 13 Then
            ' Dragging left or up scrolls right or down. Example: value 100, press at X 200, mouse
            ' now at 180, new value 120.
            Dim 지역X As Integer = 스크롤바_수평_컨트롤.Value + 마우스눌림위치.X - e.X
            Dim 지역Y As Integer = 스크롤바_수직_컨트롤.Value + 마우스눌림위치.Y - e.Y

            If 지역X < 0 Then
                지역X = 0
            End If
            If 지역Y < 0 Then
                지역Y = 0
            End If

            ' Maximum - LargeChange + 1 is the highest value a user can reach by scrolling, so
            ' dragging stops at the same limit.
            If 지역X > 스크롤바_수평_컨트롤.Maximum - 스크롤바_수평_컨트롤.LargeChange Then
                지역X = 스크롤바_수평_컨트롤.Maximum - 스크롤바_수평_컨트롤.LargeChange + 1
            End If
            If 지역Y > 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange Then
                지역Y = 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange + 1
            End If

            스크롤바_수평_컨트롤.Value = 지역X
            스크롤바_수직_컨트롤.Value = 지역Y
            마우스눌림위치.Y = e.Y
            마우스눌림위치.X = e.X
            픽쳐박스.Refresh()
        End If
        If 마우스눌림 = 3 Then
            무빙렉트 = New Rectangle(e.X, e.Y, 노드크기.X, 노드크기.Y)
            픽쳐박스.Refresh()
        End If
    End Sub

    '<<기타>>

    Private Function 클릭_이동노드_가져오기(ByVal x As Integer, ByVal Y As Integer, ByVal 노드 As C_TREENode) As Boolean
        If 클릭_이동노드_가져오기 = True Then
            Return True
        End If
        ' The pickable area is the 11x11 square at the node's top-right, with the click shifted by
        ' the scroll values into tree coordinates.
        Dim 좌표 As Rectangle = New Rectangle(노드.V위치.X + 노드.V위치.Width - 11, 노드.V위치.Y, 11, 11)
        If 좌표.Contains(x + 스크롤바_수평_컨트롤.Value, Y + 스크롤바_수직_컨트롤.Value) = True Then
            If 노드.VAL1 <> "스킬서브" Then
                ' In tools 7 and 12 only level-1 nodes can be picked; other levels fall through to
                ' their children.
                If V_현재잡업툴 = 7 Or V_현재잡업툴 = 12 Then
                    If 노드.Level <> 1 Then
                        GoTo 제외
                    End If
                    V_검색노드 = 노드
                    Return True
                End If
                Try
                    ' Otherwise a target must share the selected node's level-1 group, or be a
                    ' later level-1 "일반서브" when the selected group is one too.
                    If 스크립_서브레벨_얻기(노드).Name = 스크립_서브레벨_얻기(V_선택노드).Name AndAlso 노드.Level > 1 Then
                        V_검색노드 = 노드
                        Return True
                    ElseIf 스크립_서브레벨_얻기(V_선택노드).VAL1 = "일반서브" AndAlso (노드.Level = 1 And 노드.VAL1 = "일반서브" And 노드.Index > 0) Then
                        V_검색노드 = 노드
                        Return True
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
제외:
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                클릭_이동노드_가져오기 = 클릭_이동노드_가져오기(x, Y, 노드.Nodes(i))
                If 클릭_이동노드_가져오기 = True Then
                    Return True
                End If
            Next i
        End If
        Return False
    End Function


    Private Function 클릭_히든_가져오기(ByVal x As Integer, ByVal Y As Integer, ByVal 노드 As C_TREENode) As Boolean
        If 클릭_히든_가져오기 = True Then
            Return True
        End If
        ' Parents are tested before children, and the first hit toggles and stops the walk; any
        ' HIDDDEN value other than 1 becomes 1.
        If 노드.HIDRECT.Contains(x + 스크롤바_수평_컨트롤.Value, Y + 스크롤바_수직_컨트롤.Value) = True Then
            If 노드.HIDDDEN = 1 Then
                노드.HIDDDEN = 0
            Else
                노드.HIDDDEN = 1
            End If
            Return True
        Else
            If 노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    클릭_히든_가져오기 = 클릭_히든_가져오기(x, Y, 노드.Nodes(i))
                    If 클릭_히든_가져오기 = True Then
                        Return True
                    End If
                Next i
            Else
                Return False
            End If
        End If

    End Function


    Private Function 클릭_노드_가져오기(ByVal x As Integer, ByVal Y As Integer, ByVal 노드 As C_TREENode) As Boolean
        클릭_노드_가져오기 = False
        ' The first box found in preorder wins, so a parent takes the click over its children.
        If 노드.V위치.Contains(x + 스크롤바_수평_컨트롤.Value, Y + 스크롤바_수직_컨트롤.Value) = True Then
            TreeView4.SelectedNode = 노드
            Return True
        Else
            If 노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    클릭_노드_가져오기 = 클릭_노드_가져오기(x, Y, 노드.Nodes(i))
                    If 클릭_노드_가져오기 = True Then
                        Exit For
                    End If
                Next i
            End If
        End If

    End Function


    Private Function 클릭_지정노드_가져오기(ByVal x As Integer, ByVal Y As Integer, ByVal 노드 As C_TREENode) As Boolean
        If 클릭_지정노드_가져오기 = True Then
            Return True
        End If
        Dim 좌표 As Rectangle = New Rectangle(노드.V위치.X, 노드.V위치.Y, 노드.V위치.Width, 노드.V위치.Height)
        If 좌표.Contains(x + 스크롤바_수평_컨트롤.Value, Y + 스크롤바_수직_컨트롤.Value) = True Then
            V_검색노드 = 노드
            Return True
        Else
            If 노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    클릭_지정노드_가져오기 = 클릭_지정노드_가져오기(x, Y, 노드.Nodes(i))
                    If 클릭_지정노드_가져오기 = True Then
                        Return True
                    End If
                Next i
            End If
            Return False
        End If

    End Function

    Private Function 마우스무브_노드_가져오기(ByVal x As Integer, ByVal Y As Integer, ByVal 노드 As C_TREENode) As Boolean

        마우스무브_노드_가져오기 = False
        ' Stored coordinates are client coordinates, not tree coordinates.
        If 노드.V위치.Contains(x + 스크롤바_수평_컨트롤.Value, Y + 스크롤바_수직_컨트롤.Value) = True Then
            마우스이동스크립트명 = 노드.Text
            마우스이동스크립트좌표.X = x
            마우스이동스크립트좌표.Y = Y
            Return True
        Else
            If 노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    마우스무브_노드_가져오기 = 마우스무브_노드_가져오기(x, Y, 노드.Nodes(i))
                    If 마우스무브_노드_가져오기 = True Then
                        Return True
                    End If
                Next i
            End If
        End If

    End Function

    Public Sub 트리_렉트_계산루틴()
        'http://www.codeproject.com/KB/tree/Tree_Draw.aspx?msg=605169#xx605169xx
        Dim 지역노드 As New C_TREENode
        노드탑 = 20
        노드폭 = 20

        지역노드 = TreeView4.Nodes(0)
        ' Numbering restarts at 0 and the skill list is emptied because layout re-adds every
        ' level-1 "스킬서브" node.
        V_카운터 = 0
        C_스크립.스킬리스트.Items.Clear()

        트리_번호_계산루틴(지역노드)

        If 지역노드.Nodes.Count > 0 Then
            트리_렉트_계산루틴(지역노드, 노드탑 + 노드크기.Y)
        End If


        '------------------------------------------------
        '여기서부터 픽쳐박스의 스크롤바 재설정 루틴
        '------------------------------------------------

        'Y축스크롤바
        Try
            ' Example: 노드탑 1500, picture height 400, LargeChange 50 gives Maximum 1100 + 50 + 100
            ' = 1250; below 100 the extra height is raised to 100.
            Dim 지역높이 As Integer = 노드탑 - 픽쳐박스.Height
            If 지역높이 < 100 Then 지역높이 = 100

            스크롤바_수직_컨트롤.Maximum = 지역높이 + 스크롤바_수직_컨트롤.LargeChange + 100

            If 스크롤바_수직_컨트롤.Value > 스크롤바_수직_컨트롤.Maximum Then
                스크롤바_수직_컨트롤.Value = 스크롤바_수직_컨트롤.Maximum
            End If
        Catch ex As Exception
            스크롤바_수직_컨트롤.Maximum = 100
            스크롤바_수직_컨트롤.Value = 0
        End Try



        'X축스크롤바
        Try
            Dim 지역폭 As Integer = 노드폭 - 픽쳐박스.Width
            If 지역폭 < 100 Then 지역폭 = 100

            스크롤바_수평_컨트롤.Maximum = 지역폭 + 스크롤바_수평_컨트롤.LargeChange + 200

            ' The horizontal value is kept within the user-reachable range after Maximum shrinks.
            If 스크롤바_수평_컨트롤.Value > 스크롤바_수평_컨트롤.Maximum - 스크롤바_수평_컨트롤.LargeChange Then
                스크롤바_수평_컨트롤.Value = 스크롤바_수평_컨트롤.Maximum - 스크롤바_수평_컨트롤.LargeChange
            End If
        Catch ex As Exception
            스크롤바_수평_컨트롤.Value = 0
            스크롤바_수평_컨트롤.Maximum = 100
        End Try

        '------------------------------------------------
        '여기까지가 픽쳐박스의 스크롤바 기본적 재설정 루틴
        '------------------------------------------------
        트리_이동라인_계산루틴(지역노드)

        ' Jump lines are computed after layout because they read the targets' V위치.
        Try
            If C_스크립_속성_폼.S_속성_타입_콤보.SelectedItem = 타입리스트(7) Or C_스크립_속성_폼.S_속성_타입_콤보.SelectedItem = 타입리스트(12) Or C_스크립_속성_폼.S_속성_타입_콤보.SelectedItem = 타입리스트(8) Then
                겟_가상라인노드_가져오기(가상라인노드.Name)
            End If
        Catch ex As Exception

        End Try
        C_스크립_속성_폼.셋_스킬_지정루틴()
    End Sub

    Public Function 겟_가상라인노드_가져오기(ByVal 이름 As String) As Boolean
        Dim 지역검색노드 As New C_TREENode
        ' "해제" clears the virtual line instead of naming a node.
        If 이름 = "해제" Then
            가상라인 = New Rectangle(0, 0, 0, 0)
            Me.픽쳐박스.Refresh()
            Return True
        Else
            가상라인노드 = V_루트노드
            Dim 지역찾은노드 As TreeNode() = C_스크립.스크립트리.Nodes.Find(이름, True)
            If 지역찾은노드.Length = 0 Then
                가상라인 = New Rectangle(0, 0, 0, 0)
                Me.픽쳐박스.Refresh()
                Return False
            End If
            지역검색노드 = 지역찾은노드(0)
            Try
                가상라인노드 = 지역검색노드
                가상라인 = New Rectangle(가상라인노드.V위치.X, 가상라인노드.V위치.Y, V_선택노드.V위치.X, V_선택노드.V위치.Y)
                Me.픽쳐박스.Refresh()
                Return True
            Catch ex As Exception
            End Try
        End If
        Return False
    End Function

    Private Function 트리_렉트_계산루틴(ByVal 노드 As C_TREENode, ByVal 상위노드탑 As Integer) As Integer
        '<<실제 트리구조를 사각형으로 변환하는 루틴>>
        라인폭 = 20

        If 노드.Level * (노드크기.X + 라인폭) > 노드폭 Then
            노드폭 = 노드.Level * (노드크기.X + 라인폭)
        End If
        ' Example with 노드크기 (100,30), 간격크기 20, 라인폭 20: root box is 30x30 at X 20, level 1 starts
        ' at X 80, level 2 at X 200.
        If 노드.Level < 1 Then
            노드.V위치 = New Rectangle(노드.Level * (노드크기.Y * 2) + 라인폭, 노드탑, 노드크기.Y, 노드크기.Y)
        Else
            노드.V위치 = New Rectangle(노드크기.Y * 2 + (노드.Level - 1) * (노드크기.X + 간격크기) + 라인폭, 노드탑, 노드크기.X, 노드크기.Y)
        End If

        If 노드.Level = 1 Then
            If 노드.VAL1 = "스킬서브" Then
                C_스크립.스킬리스트.Items.Add(노드.Name)
            End If
            노드.HIDRECT = New Rectangle(노드.V위치.X + 노드.V위치.Width - 11, 노드.V위치.Top, 11, 11)
        End If
        If 노드.Level = 2 Then
            노드.HIDRECT = New Rectangle(노드.V위치.X + 노드.V위치.Width - 11, 노드.V위치.Top, 11, 11)
        End If

        Dim 지역노드탑 As Integer
        ' The child Y values passed down start at this node's bottom edge and then become the
        ' previous sibling's bottom, so each vertical connector spans the gap between siblings.
        Dim 지역노드탑도너 As Integer = 노드.V위치.Y + 노드크기.Y

        ' Collapsed level 1 and 2 nodes return before their children are placed, so those children
        ' keep the zero rectangles set by 트리_번호_계산루틴; that numbering pass must run before layout.
        If 노드.Level = 1 And 노드.HIDDDEN = 1 Then
            노드.V라인수직 = New Rectangle(노드.V위치.X + (노드.V위치.Width / 2), 상위노드탑, 노드.V위치.X + (노드.V위치.Width / 2), 노드.V위치.Y)
            지역노드탑 = 노드.V위치.Y
            Return 지역노드탑
        End If
        If 노드.Level = 2 And 노드.HIDDDEN = 1 Then
            노드.V라인수직 = New Rectangle(노드.V위치.X + (노드.V위치.Width / 2), 상위노드탑, 노드.V위치.X + (노드.V위치.Width / 2), 노드.V위치.Y)
            지역노드탑 = 노드.V위치.Y
            Return 지역노드탑
        End If

        If 노드.Nodes.Count > 0 Then

            If 노드.Level < 1 Then
                노드.V라인수평 = New Rectangle(노드.V위치.X + 노드.V위치.Width, 노드탑 + (노드크기.Y / 2), 노드.V위치.X + 노드.V위치.Width + (노드크기.Y), 노드탑 + (노드크기.Y / 2))
            Else
                노드.V라인수평 = New Rectangle(노드.V위치.X + 노드.V위치.Width, 노드탑 + (노드크기.Y / 2), 노드.V위치.X + 노드.V위치.Width + 간격크기, 노드탑 + (노드크기.Y / 2))
            End If

            For i As Integer = 0 To 노드.Nodes.Count - 1

                ' 노드탑 is shared across the whole recursion; siblings after the first move down by
                ' one box height plus half the spacing.
                If i <> 0 Then
                    노드탑 = 노드탑 + (노드크기.Y + (간격크기 / 2))
                End If

                지역노드탑도너 = 트리_렉트_계산루틴(노드.Nodes(i), 지역노드탑도너) + 노드크기.Y

            Next i


            ' Groups with more than one child get an extra spacing gap below them.
            If 노드.Nodes.Count > 1 Then
                노드탑 = 노드탑 + 간격크기
            End If

        Else
            노드.V라인수평 = New Rectangle(0, 0, 0, 0)
        End If

        ' Only siblings after the first get a vertical connector; level 3 and deeper use a line
        ' starting left of the box.
        If 노드.Index > 0 Then
            If 노드.Level < 3 Then
                노드.V라인수직 = New Rectangle(노드.V위치.X + (노드.V위치.Width / 2), 상위노드탑, 노드.V위치.X + (노드.V위치.Width / 2), 노드.V위치.Y)
            Else
                노드.V라인수직 = New Rectangle(노드.V위치.X - 간격크기, 상위노드탑 - (노드.V위치.Height / 2), 노드.V위치.X, 노드.V위치.Y + (노드.V위치.Height / 2))
            End If
        Else
            노드.V라인수직 = New Rectangle(0, 0, 0, 0)
        End If

        지역노드탑 = 노드.V위치.Y
        Return 지역노드탑
    End Function


    ''' <summary>
    ''' Preorder numbering; NO is what the duplicate-name check compares, so it must be current
    ''' before that check.
    ''' </summary>
    Private Function 트리_번호_계산루틴(ByVal 노드 As C_TREENode) As Boolean
        '<<번호계산루틴>>
        노드.NO = V_카운터
        V_카운터 += 1
        노드.V위치 = New Rectangle(0, 0, 0, 0)
        노드.V라인수직 = New Rectangle(0, 0, 0, 0)
        노드.V라인수평 = New Rectangle(0, 0, 0, 0)
        노드.MOVELINE = New Rectangle(0, 0, 0, 0)
        For i As Integer = 0 To 노드.Nodes.Count - 1
            트리_번호_계산루틴(노드.Nodes(i))
        Next i
        Return True
    End Function

    ''' <summary>
    ''' Returns the level-1 ancestor; a level-3 node climbs two parents. Root and failures return
    ''' the node itself.
    ''' </summary>
    Private Function 스크립_서브레벨_얻기(ByVal 노드 As C_TREENode) As C_TREENode
        Try
            Dim 지역노드 As C_TREENode = 노드
            If 노드.Level = 1 Then
                Return 노드
            ElseIf 노드.Level > 1 Then
                Dim 지역레벨 As Integer = 노드.Level
                For i As Integer = 2 To 지역레벨
                    지역노드 = CType(지역노드.Parent, C_TREENode)
                Next i
                Return 지역노드
            End If
        Catch ex As Exception

        End Try
        Return 노드
    End Function

    Private Function 트리_이동라인_계산루틴(ByVal 노드 As C_TREENode) As Boolean
        ' Types 7 and 8 take their target from VAL2, type 12 from ETC1.
        If 노드.TYPE = 타입리스트(7) Or 노드.TYPE = 타입리스트(8) Or 노드.TYPE = 타입리스트(12) Then
            Try
                If 노드.TYPE = 타입리스트(7) Or 노드.TYPE = 타입리스트(8) Then
                    If 노드.VAL2 <> "" Then
                        트리이름으로검색_루틴(노드.VAL2)
                        ' When no node has the name, the search leaves V_검색노드 at the root (level
                        ' 0) and the jump line is cleared.
                        If V_검색노드.Level > 0 Then
                            노드.MOVELINE = New Rectangle(노드.V위치.X, 노드.V위치.Y, V_검색노드.V위치.X, V_검색노드.V위치.Y)
                            ' A zero end X means the target sits inside a collapsed group and was
                            ' never placed, so the line is redrawn to its level-1 ancestor
                            ' instead.
                            If 노드.MOVELINE.Width = 0 Then
                                Dim 지역노드 As C_TREENode = 스크립_서브레벨_얻기(V_검색노드)
                                노드.MOVELINE = New Rectangle(노드.V위치.X, 노드.V위치.Y, 지역노드.V위치.X, 지역노드.V위치.Y)
                            End If
                        Else
                            노드.MOVELINE = New Rectangle(0, 0, 0, 0)
                        End If
                    End If
                End If
                If 노드.TYPE = 타입리스트(12) Then
                    If 노드.ETC1 <> "" Then
                        트리이름으로검색_루틴(노드.ETC1)
                        If V_검색노드.Level > 0 Then
                            노드.MOVELINE = New Rectangle(노드.V위치.X, 노드.V위치.Y, V_검색노드.V위치.X, V_검색노드.V위치.Y)
                            If 노드.MOVELINE.Width = 0 Then
                                Dim 지역노드 As C_TREENode = 스크립_서브레벨_얻기(V_검색노드)
                                노드.MOVELINE = New Rectangle(노드.V위치.X, 노드.V위치.Y, 지역노드.V위치.X, 지역노드.V위치.Y)
                            End If
                        Else
                            노드.MOVELINE = New Rectangle(0, 0, 0, 0)
                        End If
                    End If
                End If
            Catch ex As Exception
                노드.MOVELINE = New Rectangle(0, 0, 0, 0)
            End Try
        Else
            노드.MOVELINE = New Rectangle(0, 0, 0, 0)
        End If

        ' Children of collapsed groups are not visited, so their MOVELINE stays cleared.
        If 노드.Level = 1 And 노드.HIDDDEN = 1 Then
            Return False
        End If
        If 노드.Level = 2 And 노드.HIDDDEN = 1 Then
            Return False
        End If

        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                트리_이동라인_계산루틴(노드.Nodes(i))
            Next i
        End If
        Return False
    End Function
    '}}<<기타>>
    Public Function 셋_이동호출명_변경(ByVal 기존이름 As String, ByVal 신규타이틀 As String, ByVal 신규이름 As String) As Boolean
        셋_이동호출명_변경(V_루트노드, 기존이름, 신규타이틀, 신규이름)
        Return True
    End Function
    Private Function 셋_이동호출명_변경(ByVal 노드 As C_TREENode, ByVal 기존이름 As String, ByVal 신규타이틀 As String, ByVal 신규이름 As String) As Boolean

        Try
            Dim 지역노드 As C_TREENode = 노드
            ' Only type 7 and 8 jumps naming the old target get the new title and name.
            If 지역노드.TYPE = 타입리스트(7) Or 지역노드.TYPE = 타입리스트(8) Then
                If 지역노드.VAL2 = 기존이름 Then
                    지역노드.VAL1 = 신규타이틀
                    지역노드.VAL2 = 신규이름
                End If
            End If

            If 노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    지역노드 = 노드.Nodes(i)
                    셋_이동호출명_변경(지역노드, 기존이름, 신규타이틀, 신규이름)
                Next i
            End If

        Catch ex As Exception

        End Try
        Return True
    End Function

    Public Function 겟_트리텍스트_가져오기(ByVal 이름 As String) As String
        트리이름으로검색_루틴(이름)
        Return V_검색노드.Text
    End Function

    Private Function 트리이름으로검색_루틴(ByVal 이름 As String) As C_TREENode
        ' With no match the result stays the root node, and 겟_트리텍스트_가져오기 then returns the root's
        ' text.
        V_검색노드 = TreeView4.Nodes(0)
        트리이름으로검색_루틴(V_검색노드, 이름)
        Return V_검색노드
    End Function

    Private Function 트리이름으로검색_루틴(ByVal 임시노드 As C_TREENode, ByVal 이름 As String) As Boolean
        If 트리이름으로검색_루틴 = True Then
            Return True
        End If
        ' A matching node is not searched further, but later siblings are, so with duplicate names
        ' the last match in preorder is kept.
        If 임시노드.Name = 이름 Then
            V_검색노드 = 임시노드
            Return True
        Else
            If 임시노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 임시노드.Nodes.Count - 1
                    트리이름으로검색_루틴(임시노드.Nodes(i), 이름)
                Next i
            Else
                Return False
            End If
        End If
    End Function

    Private Function 트리이름으로검색_루틴(ByVal 구분 As Integer, ByVal 임시노드 As C_TREENode, ByVal 이름 As String, ByRef 중복카운트 As Integer) As Boolean
        V_검색노드 = TreeView4.SelectedNode

        ' VB And evaluates every operand, so V_검색노드.NO is read even when 구분 is 1; a node must be
        ' selected in TreeView4 for either mode.
        If 구분 = 0 And 임시노드.Name = 이름 And 임시노드.NO <> V_검색노드.NO Then
            중복카운트 += 1
        ElseIf 구분 = 1 And 임시노드.Name = 이름 Then
            중복카운트 += 1
        End If

        ' The walk stops at the first duplicate; 구분 0 ignores the selected node itself by NO so
        ' keeping its own name is allowed.
        If 중복카운트 > 0 Then
            Return False
        Else
            If 임시노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 임시노드.Nodes.Count - 1
                    트리이름으로검색_루틴(구분, 임시노드.Nodes(i), 이름, 중복카운트)
                    If 중복카운트 > 0 Then
                        Return False
                    End If
                Next i
            Else
                Return False
            End If
        End If
    End Function
    Private Function 겟노드_라인페인트(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal 노드 As C_TREENode) As Boolean
        Try
            ' Only nodes within 50 px above or below the visible height draw, but children are
            ' always walked.
            If 노드.V위치.Y - 스크롤바_수직_컨트롤.Value > -50 And 노드.V위치.Y - 스크롤바_수직_컨트롤.Value < Me.Height + 50 Then
                If 노드.MOVELINE.X > 0 Then
                    e.Graphics.DrawLine(Pens.LightGray, 노드.MOVELINE.X - 스크롤바_수평_컨트롤.Value, 노드.MOVELINE.Y - 스크롤바_수직_컨트롤.Value, 노드.MOVELINE.Width - 스크롤바_수평_컨트롤.Value, 노드.MOVELINE.Height - 스크롤바_수직_컨트롤.Value)
                End If
                If 노드.Name = V_선택노드.Name Then
                    e.Graphics.DrawLine(Pens.Red, 노드.MOVELINE.X - 스크롤바_수평_컨트롤.Value, 노드.MOVELINE.Y - 스크롤바_수직_컨트롤.Value, 노드.MOVELINE.Width - 스크롤바_수평_컨트롤.Value, 노드.MOVELINE.Height - 스크롤바_수직_컨트롤.Value)
                End If
            End If
        Catch ex As Exception

        End Try

        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                겟노드_라인페인트(e, 노드.Nodes(i))
            Next i
        End If

        Return True
    End Function

    Private Function 겟노드_선택라인페인트(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal 노드 As C_TREENode) As Boolean
        Try
            If 노드.Name = V_선택노드.Name Then

                e.Graphics.DrawLine(Pens.Red, 노드.MOVELINE.X - 스크롤바_수평_컨트롤.Value, 노드.MOVELINE.Y - 스크롤바_수직_컨트롤.Value, 노드.MOVELINE.Width - 스크롤바_수평_컨트롤.Value, 노드.MOVELINE.Height - 스크롤바_수직_컨트롤.Value)
            End If
        Catch ex As Exception

        End Try

        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                겟노드_선택라인페인트(e, 노드.Nodes(i))
            Next i
        End If

        Return True


    End Function
#End Region

End Class
