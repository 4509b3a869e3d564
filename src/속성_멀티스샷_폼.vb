Imports sysanex.스크립_클래스_모듈.C_스크립
Imports sysanex.기본모듈


Public Class 속성_멀티스샷_폼

    ''' <summary>
    ''' Set only by 멀티_속성채우기, which must run before the 멀티 button or dropper is used.
    ''' </summary>
    Dim 선택스크립트 As 트리뷰_모듈.C_TREENode
    ''' <summary>
    ''' Start as empty nodes, so handlers that read them before any group is picked never see
    ''' Nothing.
    ''' </summary>
    Dim 선택이미지그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
    Dim 선택이미지항목 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode

    ''' <summary>
    ''' Closing is always cancelled, so this form instance and its selection fields stay alive
    ''' across close requests.
    ''' </summary>
    Private Sub 속성_멀티스샷_폼_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = True
    End Sub

    Public Sub 멀티_속성채우기(ByVal 구분 As Integer, ByVal 배열영역 As Rectangle,
                                                       ByVal 메인 As String, ByVal 세컨 As String, ByVal 대화창 As String, ByVal 기본 As String)
        선택스크립트 = C_스크립_메인_폼.TreeView4.SelectedNode

        멀티배열_좌표X.Text = 배열영역.X
        멀티배열_좌표Y.Text = 배열영역.Y
        멀티배열_좌표W.Text = 배열영역.Width
        멀티배열_좌표H.Text = 배열영역.Height

        멀티배열_메인_그룹명_라벨.Text = 메인
        멀티배열_세컨_그룹명_라벨.Text = 세컨
        멀티배열_대화창_그룹명_라벨.Text = 대화창
        멀티배열_기본설정_라벨.Text = 기본

    End Sub

    ''' <summary>
    ''' 선택이미지그룹 must be assigned before SelectedIndex, because setting SelectedIndex raises
    ''' SelectedIndexChanged, which reads it. 선택 = 0 selects the group line and 1 selects the first
    ''' image. An out-of-range 선택 throws and the exception is swallowed, leaving nothing selected.
    ''' </summary>
    Private Sub 이미지그룹_리스트_채우기(ByVal 그룹명 As 트리뷰_모듈.L_TREENode, ByVal 선택 As Integer)
        멀티배열_이미지그룹_리스트.Items.Clear()
        멀티배열_이미지그룹_리스트.Items.Add("그룹:" & 그룹명.Name)
        Try
            If 그룹명.Nodes.Count > 0 Then
                For index_no As Integer = 0 To 그룹명.Nodes.Count - 1
                    멀티배열_이미지그룹_리스트.Items.Add("  └ " & 그룹명.Nodes(index_no).Name)
                Next
            End If
            선택이미지그룹 = 그룹명
            멀티배열_이미지그룹_리스트.SelectedIndex = 선택
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 멀티배열_이미지그룹_리스트_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles 멀티배열_이미지그룹_리스트.SelectedIndexChanged
        Try
            If 멀티배열_이미지그룹_리스트.SelectedIndex >= 0 Then
                ' Row 0 is the "그룹:" header, so row n maps to Nodes(n - 1). The picture box gets a
                ' clone, so later changes to the node's IMG don't alter what is shown.
                If 멀티배열_이미지그룹_리스트.SelectedIndex > 0 Then
                    선택이미지항목 = CType(선택이미지그룹.Nodes(멀티배열_이미지그룹_리스트.SelectedIndex - 1), 트리뷰_모듈.L_TREENode)
                ElseIf 멀티배열_이미지그룹_리스트.SelectedIndex = 0 Then
                    선택이미지항목 = 선택이미지그룹
                End If
                Dim 이전이미지 As Image = 멀티배열_대화창_픽처박스1.Image
                멀티배열_대화창_픽처박스1.Image = CType(선택이미지항목.IMG.Clone, Bitmap)
                If 이전이미지 IsNot Nothing Then 이전이미지.Dispose()

                ' Each area uses its own 최근_활성창 code: 10 멀티, 11 메인, 12 세컨, 13 중복이미지, 14 중복닫기, 15
                ' 보관, 20 image item.
                C_스크립_프리뷰_폼.최근_활성창 = 20
                C_스크립_프리뷰_폼.미리보기_창.Refresh()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 멀티배열_멀티_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_멀티_버튼.Click
        ' The script node's XYXY holds the capture as X, Y, Width, Height (see the 멀티 dropper), so
        ' it is passed back unconverted.
        C_스크립_프리뷰_폼.마우스클릭좌표 = 선택스크립트.XYXY
        C_스크립_프리뷰_폼.미리보기_창.Refresh()
        C_스크립_프리뷰_폼.최근_활성창 = 10
    End Sub

    Private Sub 멀티배열_메인_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_메인_버튼.Click
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        C_스크립_프리뷰_폼.최근_활성창 = 11

        Try
            Dim 그룹명 As String
            그룹명 = 멀티배열_메인_그룹명_라벨.Text
            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            ' Group XYXY stores right and bottom in the Width and Height fields, so they are
            ' turned back into a size. For example, XYXY (10, 20, 110, 70) gives Rectangle (10,
            ' 20, 100, 50).
            C_스크립_프리뷰_폼.마우스클릭좌표 = New Rectangle(선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Y,
                                            선택스크립_그룹.XYXY.Width - 선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Height - 선택스크립_그룹.XYXY.Y)
            C_스크립_프리뷰_폼.미리보기_창.Refresh()
            Call 이미지그룹_리스트_채우기(선택스크립_그룹, 0)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub 멀티배열_세컨_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_세컨_버튼.Click
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        C_스크립_프리뷰_폼.최근_활성창 = 12

        Try
            Dim 그룹명 As String
            그룹명 = 멀티배열_세컨_그룹명_라벨.Text
            ' "_이용안함_" marks the group as not used, so no lookup is made.
            If 그룹명 = "_이용안함_" Then Exit Sub
            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            C_스크립_프리뷰_폼.마우스클릭좌표 = New Rectangle(선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Y,
                                                선택스크립_그룹.XYXY.Width - 선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Height - 선택스크립_그룹.XYXY.Y)
            C_스크립_프리뷰_폼.미리보기_창.Refresh()
            Call 이미지그룹_리스트_채우기(선택스크립_그룹, 0)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub 멀티배열_대화창_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_대화창_버튼.Click
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Try
            Dim 그룹명 As String
            그룹명 = 멀티배열_대화창_그룹명_라벨.Text
            If 그룹명 = "_이용안함_" Then Exit Sub
            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            C_스크립_프리뷰_폼.미리보기_창.Refresh()
            ' Index 1 selects the first image of the popup group. A group with no images throws
            ' here, and the exception is swallowed.
            Call 이미지그룹_리스트_채우기(선택스크립_그룹, 1)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub 멀티배열_중복이미지_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_중복이미지_버튼.Click
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Dim 그룹명 As String
        그룹명 = 멀티배열_대화창_그룹명_라벨.Text
        If 그룹명 = "_이용안함_" Then Exit Sub
        C_스크립_프리뷰_폼.최근_활성창 = 13
        Try

            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            ' XYWH is already stored as a size, so it needs no conversion.
            C_스크립_프리뷰_폼.마우스클릭좌표 = 선택스크립_그룹.XYWH
            C_스크립_프리뷰_폼.미리보기_창.Refresh()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub 멀티배열_중복닫기_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_중복닫기_버튼.Click
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Dim 그룹명 As String
        그룹명 = 멀티배열_대화창_그룹명_라벨.Text
        If 그룹명 = "_이용안함_" Then Exit Sub
        C_스크립_프리뷰_폼.최근_활성창 = 14
        Try

            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            C_스크립_프리뷰_폼.마우스클릭좌표 = New Rectangle(선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Y,
                                            선택스크립_그룹.XYXY.Width - 선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Height - 선택스크립_그룹.XYXY.Y)

            C_스크립_프리뷰_폼.미리보기_창.Refresh()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub 멀티배열_보관이미지_버튼_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_보관이미지_버튼.Click
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Dim 그룹명 As String
        그룹명 = 멀티배열_대화창_그룹명_라벨.Text
        If 그룹명 = "_이용안함_" Then Exit Sub
        C_스크립_프리뷰_폼.최근_활성창 = 15
        Try

            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            C_스크립_프리뷰_폼.마우스클릭좌표 = New Rectangle(선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Y,
                                            선택스크립_그룹.XYXY.Width - 선택스크립_그룹.XYXY.X, 선택스크립_그룹.XYXY.Height - 선택스크립_그룹.XYXY.Y)

            C_스크립_프리뷰_폼.미리보기_창.Refresh()

        Catch ex As Exception

        End Try
    End Sub


    Private Sub 멀티배열_멀티_스포이드_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_멀티_스포이드.Click
        멀티배열_멀티_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_멀티_스포이드_루틴()
        ' Only the position is checked here. A capture with X or Y of 3 or less is ignored, and
        ' the rectangle is stored as-is in the script node.
        If C_스크립_프리뷰_폼.마우스클릭좌표.X > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Y > 3 Then
            Dim 배열아이템 As 트리뷰_모듈.C_TREENode
            배열아이템 = CType(선택스크립트, 트리뷰_모듈.C_TREENode)
            배열아이템.XYXY = C_스크립_프리뷰_폼.마우스클릭좌표
            멀티배열_좌표X.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
            멀티배열_좌표Y.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
            멀티배열_좌표W.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Width
            멀티배열_좌표H.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Height

            ' Mirrors the values into the main property form so both panels show the same area.
            C_스크립_속성_폼.S_속성_다중_좌표X.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
            C_스크립_속성_폼.S_속성_다중_좌표Y.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
            C_스크립_속성_폼.S_속성_다중_좌표W.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Width
            C_스크립_속성_폼.S_속성_다중_좌표H.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Height

            C_스크립_프리뷰_폼.마우스배열좌표 = C_스크립_프리뷰_폼.마우스클릭좌표

            C_스크립_프리뷰_폼.미리보기_창.Refresh()
            C_스크립_프리뷰_폼.최근_활성창 = 10
        End If
    End Sub


    Private Sub 멀티배열_메인_스포이드_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_메인_스포이드.Click
        멀티배열_메인_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_메인_스포이드_루틴()

        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        C_스크립_프리뷰_폼.최근_활성창 = 11

        Try
            ' Nothing is stored unless X and Y are above 3 and Width and Height are above 1. The
            ' capture is stored as corners: (10, 20, 100, 50) becomes XYXY (10, 20, 110, 70).
            If C_스크립_프리뷰_폼.마우스클릭좌표.X > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Y > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Width > 1 And C_스크립_프리뷰_폼.마우스클릭좌표.Height > 1 Then
                Dim 그룹명 As String
                그룹명 = 멀티배열_메인_그룹명_라벨.Text
                선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)
                선택스크립_그룹.XYXY = New Rectangle(C_스크립_프리뷰_폼.마우스클릭좌표.X, C_스크립_프리뷰_폼.마우스클릭좌표.Y,
                                        C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width,
                                        C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height)

                ' The preview form keeps a separate rectangle for each area.
                C_스크립_프리뷰_폼.마우스배열메인 = C_스크립_프리뷰_폼.마우스클릭좌표

                C_스크립_속성_폼.셋_설정값_표시(0)
                C_스크립_프리뷰_폼.미리보기_창.Refresh()
                C_스크립_프리뷰_폼.최근_활성창 = 11

            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub 멀티배열_세컨_스포이드_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_세컨_스포이드.Click
        멀티배열_세컨_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_세컨_스포이드_루틴()
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Try
            If C_스크립_프리뷰_폼.마우스클릭좌표.X > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Y > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Width > 1 And C_스크립_프리뷰_폼.마우스클릭좌표.Height > 1 Then
                Dim 그룹명 As String
                그룹명 = 멀티배열_세컨_그룹명_라벨.Text
                If 그룹명 = "_이용안함_" Then Exit Sub
                선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)
                선택스크립_그룹.XYXY = New Rectangle(C_스크립_프리뷰_폼.마우스클릭좌표.X, C_스크립_프리뷰_폼.마우스클릭좌표.Y,
                                        C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width,
                                        C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height)

                C_스크립_프리뷰_폼.마우스배열서브 = C_스크립_프리뷰_폼.마우스클릭좌표
                C_스크립_속성_폼.셋_설정값_표시(0)
                C_스크립_프리뷰_폼.미리보기_창.Refresh()
                C_스크립_프리뷰_폼.최근_활성창 = 12

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 멀티배열_중복이미지_스포이드_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_중복이미지_스포이드.Click
        멀티배열_중복이미지_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_중복이미지_스포이드_루틴()
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Try
            If C_스크립_프리뷰_폼.마우스클릭좌표.X > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Y > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Width > 1 And C_스크립_프리뷰_폼.마우스클릭좌표.Height > 1 Then
                Dim 그룹명 As String
                그룹명 = 멀티배열_대화창_그룹명_라벨.Text
                선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

                선택스크립_그룹.XYWH = C_스크립_프리뷰_폼.마우스클릭좌표
                ' This runs before 클릭비트맵 is read, so the clone comes from its result. Clone gives
                ' the group its own bitmap, independent of later captures.
                C_스크립_프리뷰_폼.스샷_이미지배열_생성_루틴()
                선택스크립_그룹.IMG = CType(C_스크립_프리뷰_폼.클릭비트맵.Clone(), Bitmap)
                원본이미지2변수_루틴(선택스크립_그룹)


                C_스크립_프리뷰_폼.마우스배열중복 = C_스크립_프리뷰_폼.마우스클릭좌표
                C_스크립_속성_폼.셋_설정값_표시(0)
                C_스크립_프리뷰_폼.미리보기_창.Refresh()
                C_스크립_프리뷰_폼.최근_활성창 = 13
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 멀티배열_중복닫기_스포이드_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_중복닫기_스포이드.Click
        멀티배열_중복닫기_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_중복닫기_스포이드_루틴()

        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Try
            Dim 그룹명 As String
            그룹명 = 멀티배열_대화창_그룹명_라벨.Text
            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            선택스크립_그룹.XYXY = New Rectangle(C_스크립_프리뷰_폼.마우스클릭좌표.X, C_스크립_프리뷰_폼.마우스클릭좌표.Y,
                                            C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width,
                                            C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height)

            C_스크립_속성_폼.셋_설정값_표시(0)
            C_스크립_프리뷰_폼.미리보기_창.Refresh()
            C_스크립_프리뷰_폼.최근_활성창 = 14

        Catch ex As Exception
        End Try

    End Sub

    Private Sub 멀티배열_보관이미지_스포이드_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 멀티배열_보관이미지_스포이드.Click
        멀티배열_보관영역_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_보관영역_스포이드_루틴()
        Dim 선택스크립_그룹 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Try
            Dim 그룹명 As String
            그룹명 = 멀티배열_대화창_그룹명_라벨.Text
            선택스크립_그룹 = CType(C_스크립.이미지변수.Nodes(그룹명), 트리뷰_모듈.L_TREENode)

            선택스크립_그룹.XYXY = New Rectangle(C_스크립_프리뷰_폼.마우스클릭좌표.X, C_스크립_프리뷰_폼.마우스클릭좌표.Y,
                                            C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width,
                                            C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height)

            C_스크립_프리뷰_폼.마우스배열보관 = C_스크립_프리뷰_폼.마우스클릭좌표
            C_스크립_속성_폼.셋_설정값_표시(0)
            C_스크립_프리뷰_폼.미리보기_창.Refresh()
            C_스크립_프리뷰_폼.최근_활성창 = 15

        Catch ex As Exception
        End Try

    End Sub

    Private Sub 멀티배열_그룹이미지_스포이드_Click(sender As Object, e As System.EventArgs) Handles 멀티배열_그룹이미지_스포이드.Click
        멀티배열_그룹이미지_스포이드_루틴()
    End Sub

    Public Sub 멀티배열_그룹이미지_스포이드_루틴()
        Dim 이미지항목 As 트리뷰_모듈.L_TREENode = New 트리뷰_모듈.L_TREENode
        Try
            이미지항목 = 선택이미지항목


            ' Level 1 nodes take a search area in XYXY corner form without the range check. Other
            ' nodes take the capture as XYWH plus a cloned image, only when the range check
            ' passes.
            If 이미지항목.Level = 1 Then
                이미지항목.XYXY = New Rectangle(C_스크립_프리뷰_폼.마우스클릭좌표.X, C_스크립_프리뷰_폼.마우스클릭좌표.Y,
                                                C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width,
                                                C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height)
            ElseIf C_스크립_프리뷰_폼.마우스클릭좌표.X > 3 And C_스크립_프리뷰_폼.마우스클릭좌표.Y > 3 And _
                    C_스크립_프리뷰_폼.마우스클릭좌표.Width > 1 And C_스크립_프리뷰_폼.마우스클릭좌표.Height > 1 Then

                이미지항목.XYWH = C_스크립_프리뷰_폼.마우스클릭좌표
                C_스크립_프리뷰_폼.스샷_이미지배열_생성_루틴()
                이미지항목.IMG = CType(C_스크립_프리뷰_폼.클릭비트맵.Clone(), Bitmap)
                원본이미지2변수_루틴(이미지항목)

            End If
            C_스크립_속성_폼.셋_설정값_표시(0)
            C_스크립_프리뷰_폼.최근_활성창 = 20
        Catch ex As Exception

        End Try


    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As System.EventArgs) Handles 멀티배열_대화창_픽처박스2.Click

    End Sub
End Class
