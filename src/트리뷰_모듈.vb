Imports System.Xml
Imports System.IO
Imports System.Runtime.InteropServices
Module 트리뷰_모듈
  Public 검색기기목록 As New DEVICES_INSTALL_CLASS
  Public 메모리클린 As New CLEAR_MEM
  Public 가상에뮬_디렉토리(10) As String
  Public 가상에뮬_리스트 As New List(Of DEVICES_LIST_CLASS)
  Public 가상에뮬_선택 As New DEVICES_LIST_CLASS

  ''' <summary>
  ''' Tree node for one image-match step: capture images, pixel arrays, two rectangles with their
  ''' modes, a match rate kept as text (default "95") and effect settings. 셋_전체값 restores it from a
  ''' ↔-separated line.
  ''' </summary>
  Public Class L_TREENode : Inherits TreeNode
    Public IMG_VAL(,,) As Byte
    Public IMG_FILTER(,,) As Byte
    Public IMG2 As New Bitmap(1, 1)
    Public NO As Integer
    Public IMG_NO As String
    Public IMG As New Bitmap(1, 1)
    Public XYDEF As Integer = 1
    Public XYXY As New Rectangle(0, 0, 0, 0)
    Public XYDEF2 As Integer = 1
    Public XYWH As New Rectangle(0, 0, 0, 0)
    Public VAL1 As String = ""
    Public VALUE As String = ""
    Public RET As String
    Public IMG_RATE As String = "95"
    Public TIMEVAL As Date
    Public EFF_1 As Integer = 0
    Public EFF_2 As Integer = 128
    Public EFF_3 As Integer = 255
    Public EFF_4 As Integer = 0
    Public EFF_5 As Integer = 0
    Public EFF_6 As Integer = 0
    Public EFF_7 As String = ""
    Public EFF_8 As String = ""
    Public EFF_9 As Integer = 0
    Public EFF_10 As Integer = 0
    ''' <summary>
    ''' The constructors set EFF_2 and EFF_3 to 0, so a node made with New starts with both at 0,
    ''' not at the 128 and 255 given in the field declarations.
    ''' </summary>
    Public Sub New()
      Me.Name = "이름없음"
      Me.Text = "이름없음"
      Me.XYXY = New Rectangle(0, 0, 0, 0)
      Me.XYWH = New Rectangle(0, 0, 0, 0)
      Me.XYDEF = 1
      Me.XYDEF2 = 1
      Me.VAL1 = ""
      Me.VALUE = ""
      Me.IMG_RATE = "95"
      Me.EFF_1 = 0
      Me.EFF_2 = 0
      Me.EFF_3 = 0
      Me.EFF_4 = 0
      Me.EFF_5 = 0
      Me.EFF_6 = 0
      Me.EFF_7 = ""
      Me.EFF_8 = ""
      Me.EFF_9 = 0
      Me.EFF_10 = 0
    End Sub
    Public Sub New(ByVal 이름 As String, ByVal 텍스트 As String)
      Me.Name = 이름
      Me.Text = 텍스트
      Me.XYDEF = 1
      Me.XYXY = New Rectangle(0, 0, 0, 0)
      Me.XYDEF2 = 1
      Me.XYWH = New Rectangle(0, 0, 0, 0)
      Me.VAL1 = ""
      Me.VALUE = ""
      Me.IMG_RATE = "95"
      Me.EFF_1 = 0
      Me.EFF_2 = 0
      Me.EFF_3 = 0
      Me.EFF_4 = 0
      Me.EFF_5 = 0
      Me.EFF_6 = 0
      Me.EFF_7 = ""
      Me.EFF_8 = ""
      Me.EFF_9 = 0
      Me.EFF_10 = 0
    End Sub
    ''' <summary>
    ''' Bitmaps and byte arrays are shared with the clone, not copied, so disposing or drawing on
    ''' one affects the other. Rectangles are structures and are copied by value. NO, RET and
    ''' TIMEVAL are not carried over.
    ''' </summary>
    Public Overrides Function Clone() As Object
      ' The cast holds only while MyBase.Clone produces an L_TREENode, which depends on this class
      ' keeping a public parameterless constructor.
      Dim newNode As L_TREENode = CType(MyBase.Clone, L_TREENode)
      newNode.Name = Name
      newNode.Text = Text
      newNode.IMG_NO = IMG_NO
      newNode.IMG = IMG
      newNode.IMG2 = IMG2
      newNode.XYDEF = XYDEF
      newNode.XYXY = XYXY
      newNode.XYDEF2 = XYDEF2
      newNode.XYWH = XYWH
      newNode.VAL1 = VAL1
      newNode.VALUE = VALUE
      newNode.IMG_RATE = IMG_RATE
      newNode.EFF_1 = EFF_1
      newNode.EFF_2 = EFF_2
      newNode.EFF_3 = EFF_3
      newNode.EFF_4 = EFF_4
      newNode.EFF_5 = EFF_5
      newNode.EFF_6 = EFF_6
      newNode.EFF_7 = EFF_7
      newNode.EFF_8 = EFF_8
      newNode.EFF_9 = EFF_9
      newNode.EFF_10 = EFF_10
      newNode.IMG_VAL = IMG_VAL
      newNode.IMG_FILTER = IMG_FILTER
      Return newNode
    End Function
    ''' <summary>
    ''' Field order: 0 NO, 1 IMG_NO, 2 XYDEF, 3 to 6 XYXY, 7 XYDEF2, 8 to 11 XYWH, 12 VAL1, 13
    ''' VALUE, 14 IMG_RATE, then the effect fields from 15 on. A short line stops at the first
    ''' missing index; fields after it keep their previous values. Missing effect fields never undo
    ''' the base fields already read.
    ''' </summary>
    Public Sub 셋_전체값(ByVal 전체값 As String)
      Dim sVal() As String = 전체값.Split("↔")
      Try
        NO = Val(sVal(0))
        IMG_NO = sVal(1)
        XYDEF = Val(sVal(2))
        XYXY.X = Val(sVal(3))
        XYXY.Y = sVal(4)
        XYXY.Width = sVal(5)
        XYXY.Height = sVal(6)
        XYDEF2 = Val(sVal(7))
        XYWH.X = Val(sVal(8))
        XYWH.Y = Val(sVal(9))
        XYWH.Width = Val(sVal(10))
        XYWH.Height = Val(sVal(11))
        VAL1 = sVal(12)
        VALUE = sVal(13)
        IMG_RATE = sVal(14)
        Try
          EFF_1 = Val(sVal(15))
          EFF_2 = Val(sVal(16))
          EFF_3 = Val(sVal(17))
          EFF_4 = Val(sVal(18))
          EFF_5 = Val(sVal(19))
          EFF_6 = Val(sVal(20))
          EFF_7 = sVal(21)
          EFF_8 = sVal(22)
          EFF_9 = Val(sVal(23))
          EFF_10 = Val(sVal(24))
        Catch ex As Exception
        End Try
      Catch ex As Exception
      End Try
    End Sub
    ''' <summary>
    ''' Copies every stored field except Name and Text. Images and arrays are shared by reference,
    ''' as in Clone.
    ''' </summary>
    Public Sub 셋_카피(ByVal 노드 As L_TREENode)
      Try
        NO = 노드.NO
        IMG_NO = 노드.IMG_NO
        IMG = 노드.IMG
        IMG2 = 노드.IMG2
        XYDEF = 노드.XYDEF
        XYXY.X = 노드.XYXY.X
        XYXY.Y = 노드.XYXY.Y
        XYXY.Width = 노드.XYXY.Width
        XYXY.Height = 노드.XYXY.Height
        XYDEF2 = 노드.XYDEF2
        XYWH.X = 노드.XYWH.X
        XYWH.Y = 노드.XYWH.Y
        XYWH.Width = 노드.XYWH.Width
        XYWH.Height = 노드.XYWH.Height
        VAL1 = 노드.VAL1
        VALUE = 노드.VALUE
        IMG_RATE = 노드.IMG_RATE
        EFF_1 = 노드.EFF_1
        EFF_2 = 노드.EFF_2
        EFF_3 = 노드.EFF_3
        EFF_4 = 노드.EFF_4
        EFF_5 = 노드.EFF_5
        EFF_6 = 노드.EFF_6
        EFF_7 = 노드.EFF_7
        EFF_8 = 노드.EFF_8
        EFF_9 = 노드.EFF_9
        EFF_10 = 노드.EFF_10
        IMG_VAL = 노드.IMG_VAL
        IMG_FILTER = 노드.IMG_FILTER
      Catch ex As Exception
      End Try
    End Sub
  End Class
  ''' <summary>
  ''' Tree node for one script step. 셋_전체값 restores it from a ↔-separated line of up to 24 fields.
  ''' The layout rectangles, HIDDDEN, HIDRECT, RETVALUE and 루프값 are not part of that line.
  ''' </summary>
  Public Class C_TREENode : Inherits TreeNode
    Public V위치 As New Rectangle(0, 0, 0, 0)
    Public V라인수평 As New Rectangle(0, 0, 0, 0)
    Public V라인수직 As New Rectangle(0, 0, 0, 0)
    Public MOVELINE As New Rectangle(0, 0, 0, 0)
    Public HIDDDEN As Integer = 0
    Public HIDRECT As New Rectangle(0, 0, 0, 0)
    Public RET As String
    Public COMMET As String = ""
    Public NO As Integer
    Public BOOKMARK As String = ""
    Public XYDEF As Integer = 1
    Public XYXY As New Rectangle(0, 0, 0, 0)
    Public TYPE As String = ""
    Public VAL1 As String = ""
    Public VAL2 As String = ""
    Public EXT1 As String = ""
    Public EXT2 As String = ""
    Public REPT As String = ""
    Public ETC1 As String = ""
    Public ETC2 As String = ""
    Public ETC3 As String = ""
    Public DELAY As Single = 0
    Public LOG As String = ""
    Public OPT1 As String = ""
    Public OPT2 As String = ""
    Public OPT3 As String = ""
    Public REMARK As String = ""
    Public BBB5 As String = ""
    Public RETVALUE As String = ""
    Public 루프값 As Integer = 0
    Public Sub New()
      Me.Name = "이름없음"
      Me.Text = "이름없음"
      Me.XYXY = New Rectangle(0, 0, 0, 0)
      Me.TYPE = "서브"
      Me.DELAY = 0
      Me.VAL1 = "일반서브"
      Me.VAL2 = ""
      Me.EXT1 = ""
      Me.EXT2 = ""
      Me.REPT = ""
      Me.ETC1 = ""
      Me.ETC2 = ""
      Me.ETC3 = ""
      Me.COMMET = ""
      Me.LOG = ""
      Me.BOOKMARK = ""
      Me.OPT1 = ""
      Me.OPT2 = ""
      Me.OPT3 = ""
      Me.REMARK = ""
      Me.BBB5 = ""
      Me.RETVALUE = ""
      Me.루프값 = 0
    End Sub
    ''' <summary>
    ''' Clone leaves out NO, RETVALUE, 루프값 and the layout rectangles, so those start from their
    ''' defaults on the copy.
    ''' </summary>
    Public Overrides Function Clone() As Object
      Dim newNode As C_TREENode = CType(MyBase.Clone, C_TREENode)
      newNode.Name = Name
      newNode.Text = Text
      newNode.BOOKMARK = BOOKMARK
      newNode.XYXY = XYXY
      newNode.TYPE = TYPE
      newNode.VAL1 = VAL1
      newNode.VAL2 = VAL2
      newNode.DELAY = DELAY
      newNode.EXT1 = EXT1
      newNode.EXT2 = EXT2
      newNode.REPT = REPT
      newNode.ETC1 = ETC1
      newNode.ETC2 = ETC2
      newNode.ETC3 = ETC3
      newNode.XYDEF = XYDEF
      newNode.COMMET = COMMET
      newNode.LOG = LOG
      newNode.OPT1 = OPT1
      newNode.OPT2 = OPT2
      newNode.OPT3 = OPT3
      newNode.REMARK = REMARK
      newNode.BBB5 = BBB5
      Return newNode
    End Function
    Public Sub New(ByVal 이름 As String, ByVal 텍스트 As String)
      Me.Name = 이름
      Me.Text = 텍스트
      Me.BOOKMARK = ""
      Me.XYXY = New Rectangle(0, 0, 0, 0)
      Me.TYPE = "서브"
      Me.DELAY = 0
      Me.VAL1 = "일반서브"
      Me.VAL2 = ""
      Me.EXT1 = ""
      Me.EXT2 = ""
      Me.REPT = ""
      Me.ETC1 = ""
      Me.ETC2 = ""
      Me.ETC3 = ""
      Me.COMMET = ""
      Me.LOG = ""
      Me.OPT1 = ""
      Me.OPT2 = ""
      Me.OPT3 = ""
      Me.REMARK = ""
      Me.BBB5 = ""
      Me.RETVALUE = ""
      Me.루프값 = 0
    End Sub
    Public Sub New(ByVal 이름 As String, ByVal 텍스트 As String, ByVal 타입 As String)
      Me.Name = 이름
      Me.Text = 텍스트
      Me.BOOKMARK = ""
      Me.XYXY = New Rectangle(0, 0, 0, 0)
      Me.TYPE = 타입
      Me.DELAY = 0
      Me.VAL1 = ""
      Me.VAL2 = ""
      Me.EXT1 = ""
      Me.EXT2 = ""
      Me.REPT = ""
      Me.ETC1 = ""
      Me.ETC2 = ""
      Me.ETC3 = ""
      Me.COMMET = ""
      Me.LOG = ""
      Me.OPT1 = ""
      Me.OPT2 = ""
      Me.OPT3 = ""
      Me.REMARK = ""
      Me.BBB5 = ""
      Me.RETVALUE = ""
      Me.루프값 = 0
    End Sub
    Public Sub New(ByVal 이름 As String, ByVal 텍스트 As String, ByVal 타입 As String, ByVal 구분 As String)
      Me.Name = 이름
      Me.Text = 텍스트
      Me.BOOKMARK = ""
      Me.XYXY = New Rectangle(0, 0, 0, 0)
      Me.TYPE = 타입
      Me.DELAY = 0
      Me.VAL1 = 구분
      Me.VAL2 = ""
      Me.EXT1 = ""
      Me.EXT2 = ""
      Me.REPT = ""
      Me.ETC1 = ""
      Me.ETC2 = ""
      Me.ETC3 = ""
      Me.COMMET = ""
      Me.LOG = ""
      Me.OPT1 = ""
      Me.OPT2 = ""
      Me.OPT3 = ""
      Me.REMARK = ""
      Me.BBB5 = ""
      Me.RETVALUE = ""
      Me.루프값 = 0
    End Sub
    ''' <summary>
    ''' Three line lengths are accepted. With 24 fields everything loads. With 20 to 23 fields
    ''' everything up to OPT1 loads and OPT2 to BBB5 are cleared. With 18 or 19 fields the first
    ''' block fails, so the Catch reloads fields 0 to 17 and clears LOG onward. With fewer than 18
    ''' fields the Catch itself throws out of this method.
    ''' </summary>
    Public Sub 셋_전체값(ByVal 전체값 As String)
      Dim sVal() As String = 전체값.Split("↔")
      Try
        NO = Val(sVal(0))
        Text = sVal(1)
        TYPE = sVal(2)
        XYDEF = Val(sVal(3))
        XYXY.X = Val(sVal(4))
        XYXY.Y = Val(sVal(5))
        XYXY.Width = Val(sVal(6))
        XYXY.Height = Val(sVal(7))
        VAL1 = sVal(8)
        VAL2 = sVal(9)
        DELAY = Val(sVal(10))
        EXT1 = sVal(11)
        EXT2 = sVal(12)
        REPT = sVal(13)
        ETC1 = sVal(14)
        ETC2 = sVal(15)
        ETC3 = sVal(16)
        COMMET = sVal(17)
        LOG = sVal(18)
        OPT1 = sVal(19)
        Try
          OPT2 = sVal(20)
          OPT3 = sVal(21)
          REMARK = sVal(22)
          BBB5 = sVal(23)
        Catch ex As Exception
          OPT2 = ""
          OPT3 = ""
          REMARK = ""
          BBB5 = ""
        End Try
      Catch
        NO = Val(sVal(0))
        Text = sVal(1)
        TYPE = sVal(2)
        XYDEF = Val(sVal(3))
        XYXY.X = Val(sVal(4))
        XYXY.Y = Val(sVal(5))
        XYXY.Width = Val(sVal(6))
        XYXY.Height = Val(sVal(7))
        VAL1 = sVal(8)
        VAL2 = sVal(9)
        DELAY = Val(sVal(10))
        EXT1 = sVal(11)
        EXT2 = sVal(12)
        REPT = sVal(13)
        ETC1 = sVal(14)
        ETC2 = sVal(15)
        ETC3 = sVal(16)
        COMMET = sVal(17)
        LOG = ""
        OPT1 = ""
        OPT2 = ""
        OPT3 = ""
        REMARK = ""
        BBB5 = ""
        ' Only the short-line path falls back to the node's Name when Text is empty.
        If Text = "" Then Text = Name
      End Try
      If TYPE = "서브" And VAL1 = "" Then VAL1 = "일반서브"
      If TYPE = "스샷" Then
        ' This converts the older screenshot layout. ETC1 0 gives offset 10 and 1 gives 20; other
        ' values below 10 give offset 0. For example EXT1 "클릭" with ETC1 "1" becomes "스샷 클릭" with
        ' ETC1 "22". Nodes converted from 0 or 1 end at 10 or more, so they are not converted
        ' again on the next load.
        If Val(ETC1) < 10 Then
          Dim 오프셋 As Integer
          If Val(ETC1) = 0 Then 오프셋 = 10
          If Val(ETC1) = 1 Then 오프셋 = 20
          Select Case EXT1
            Case "스샷 저장" : ETC1 = "11"
            Case "검색결과값 저장" : EXT1 = "비교값 저장" : ETC1 = "11"
            Case "스샷 비교" : ETC1 = Str(오프셋 + 1)
            Case "스크립트 분기" : EXT1 = "스샷 분기" : ETC1 = Str(오프셋 + 2)
            Case "클릭" : EXT1 = "스샷 클릭" : ETC1 = Str(오프셋 + 2)
            Case "드래그" : EXT1 = "스샷 드래그" : ETC1 = Str(오프셋 + 2)
            Case "옵션 클릭" : ETC1 = Str(오프셋 + 0)
            Case "화면 찾기" : ETC1 = "12"
            Case "서치 분기" : EXT1 = "스샷 분기" : ETC1 = "22"
            Case "서치 클릭" : EXT1 = "스샷 클릭" : ETC1 = "22"
          End Select
          ' Str puts a leading space before positive numbers, hence the Trim.
          ETC1 = Trim(ETC1)
        End If
      End If
      If TYPE = "전투" Then
        ' For example "5분 후 재접" becomes "300": Val reads the leading number, and the product is
        ' stored back as text.
        If InStr(VAL2, "분 후 재접", CompareMethod.Text) > 0 Then VAL2 = Val(VAL2) * 60
      End If
    End Sub
    ''' <summary>
    ''' Copies the step settings but keeps this node's Name, Text and NO. 셋_전체카피 also copies Name
    ''' and Text. Neither copies NO, RETVALUE or 루프값.
    ''' </summary>
    Public Sub 셋_카피(ByVal 노드 As C_TREENode)
      Try
        BOOKMARK = 노드.BOOKMARK
        TYPE = 노드.TYPE
        XYDEF = 노드.XYDEF
        XYXY.X = 노드.XYXY.X
        XYXY.Y = 노드.XYXY.Y
        XYXY.Width = 노드.XYXY.Width
        XYXY.Height = 노드.XYXY.Height
        VAL1 = 노드.VAL1
        VAL2 = 노드.VAL2
        DELAY = 노드.DELAY
        EXT1 = 노드.EXT1
        EXT2 = 노드.EXT2
        REPT = 노드.REPT
        ETC1 = 노드.ETC1
        ETC2 = 노드.ETC2
        ETC3 = 노드.ETC3
        COMMET = 노드.COMMET
        LOG = 노드.LOG
        OPT1 = 노드.OPT1
        OPT2 = 노드.OPT2
        OPT3 = 노드.OPT3
        REMARK = 노드.REMARK
        BBB5 = 노드.BBB5
      Catch ex As Exception
      End Try
    End Sub
    Public Sub 셋_전체카피(ByVal 노드 As C_TREENode)
      Try
        Text = 노드.Text
        Name = 노드.Name
        BOOKMARK = 노드.BOOKMARK
        TYPE = 노드.TYPE
        XYDEF = 노드.XYDEF
        XYXY.X = 노드.XYXY.X
        XYXY.Y = 노드.XYXY.Y
        XYXY.Width = 노드.XYXY.Width
        XYXY.Height = 노드.XYXY.Height
        VAL1 = 노드.VAL1
        VAL2 = 노드.VAL2
        DELAY = 노드.DELAY
        EXT1 = 노드.EXT1
        EXT2 = 노드.EXT2
        REPT = 노드.REPT
        ETC1 = 노드.ETC1
        ETC2 = 노드.ETC2
        ETC3 = 노드.ETC3
        COMMET = 노드.COMMET
        LOG = 노드.LOG
        OPT1 = 노드.OPT1
        OPT2 = 노드.OPT2
        OPT3 = 노드.OPT3
        REMARK = 노드.REMARK
        BBB5 = 노드.BBB5
      Catch ex As Exception
      End Try
    End Sub
  End Class
  ''' <summary>
  ''' One emulator instance or network device. It holds how to start, find and stop it, where its
  ''' log is, and what was read from it: port, PID, input event number, resolution and foreground
  ''' activity.
  ''' </summary>
  Public Class DEVICES_LIST_CLASS
    Public Declare Function SetWindowText Lib "user32" Alias "SetWindowText" (ByVal hWnd As IntPtr, ByVal lpString As String) As Integer
    Public 버추얼파일경로 As String
    Public 설치폴더 As String
    Public 버추얼로그파일 As String
    Public 버추얼PID As String
    Public 버추얼핸들명 As String
    Public 창타이틀 As String
    Public 기기타입 As String
    Public 기기이름 As String
    Public 포트번호 As String
    Public 아이피 As String
    Public 활성상태 As Boolean = False
    Public 실행명령문 As String
    Public 종료명령문 As String
    Public 이벤트번호, 게임액티비티명, 게임패키지명 As String
    Public 기기해상도 As Point
    Public Function SET_GAME_ACT(ByVal 문자 As String) As Boolean
      ' Split is given vbCrLf but receives a single Char, so it splits on the carriage return
      ' only. Every piece after the first still starts with a line feed. A single piece means the
      ' text had no line break and is treated as no data.
      Dim str() As String = 문자.Split(vbCrLf)
      Dim lCount As Integer = str.Count
      If lCount = 1 Then Return False
      For i As Integer = 0 To lCount - 1
        ' The activity is the third space-separated token once the prefix, runs of spaces and the
        ' closing brace are removed. A line shaped like "{hash u0 pkg/.Main t5" gives "pkg/.Main",
        ' and the package is the part before the slash.
        If InStr(str(i), "mResumedActivity: ActivityRecord", CompareMethod.Text) > 0 Then
          Dim s_Data As String = str(i).Replace("mResumedActivity: ActivityRecord", "")
          s_Data = s_Data.Replace("    ", "")
          s_Data = s_Data.Replace("  ", "")
          s_Data = s_Data.Replace("}", "")
          ' Only the first matching line is tried; a parse failure ends the search with False.
          Try
            게임액티비티명 = s_Data.Split(" ")(2)
            게임패키지명 = 게임액티비티명.Split("/")(0)
            Return True
          Catch ex As Exception
            Exit For
          End Try
        End If
      Next
      Return False
    End Function
    Public Function GET_GAME_ACT(ByVal 문자 As String) As String
      Dim str() As String = 문자.Split(vbCrLf)
      Dim lCount As Integer = str.Count
      If lCount = 1 Then Return ""
      For i As Integer = 0 To lCount - 1
        If InStr(str(i), "mResumedActivity: ActivityRecord", CompareMethod.Text) > 0 Then
          Dim s_Data As String = str(i).Replace("mResumedActivity: ActivityRecord", "")
          s_Data = s_Data.Replace("    ", "")
          s_Data = s_Data.Replace("  ", "")
          s_Data = s_Data.Replace("}", "")
          Try
            GET_GAME_ACT = s_Data.Split(" ")(2)
            Return GET_GAME_ACT
          Catch ex As Exception
            Exit For
          End Try
        End If
      Next
      Return ""
    End Function
    ''' <summary>
    ''' Fills every field for one emulator type chosen by 구분. An unknown 구분 leaves the fields
    ''' untouched, and the result is always True. 종료명령문 means something different per type: the IP
    ''' for Genymotion, the process name for BlueStacks, the instance name for MEmu, a full quit
    ''' command for Nox, and the window title for the others. The kill and window lookups read it
    ''' according to type.
    ''' </summary>
    Public Function SET_DEVICE_LIST(ByVal 구분 As Integer, ByVal 이름 As String, ByVal 타이틀 As String, ByVal 폴더 As String, ByVal 버추얼폴더 As String) As Boolean
      Try
        Select Case 구분
          Case 0 '지니모션
            기기타입 = "지니모션"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "192.168.56.001"
            포트번호 = "5555"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더
            버추얼로그파일 = 버추얼파일경로 & "Logs\VBox.log"
            실행명령문 = 폴더 & "player " & " --vm-name " & Chr(34) & 타이틀 & Chr(34)
            종료명령문 = 아이피
            활성상태 = False
            버추얼핸들명 = "VBoxHeadless"
          Case 1 '블루스택
            기기타입 = "블루스택"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "5555"
            설치폴더 = 폴더
            버추얼파일경로 = ""
            버추얼로그파일 = ""
            실행명령문 = 폴더 & "HD-StartLauncher"
            종료명령문 = "HD-Frontend"
            활성상태 = False
            버추얼핸들명 = ""
          Case 2 '윈드로이
            기기타입 = "윈드로이"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "9999"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더 & "\" & 이름 & "\"
            버추얼로그파일 = 버추얼파일경로 & "Logs\WindroyeBox.log"
            실행명령문 = Chr(34) & 이름 & Chr(34) & " " & Chr(34) & 버추얼폴더 & Chr(34) & " " & Chr(34) & 타이틀 & Chr(34)
            종료명령문 = 타이틀
            활성상태 = False
            버추얼핸들명 = "WindroyeBoxHD"
          Case 3 '녹스 우선 'nox nox_as nox_jd
            기기타입 = "녹스"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "9999"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더
            버추얼로그파일 = 버추얼파일경로 & "Logs\VBox.log"
            ' The default instance's id carries an _0 suffix that 겟_NOX_LIST strips, so it is
            ' added back here. Other instance names are used as they are.
            If 기기이름 = "Nox" Then
              실행명령문 = 폴더 & "Nox.exe" & " -clone:" & 이름 & "_0"
              종료명령문 = 폴더 & "Nox.exe" & " -clone:" & 이름 & "_0" & " -quit:" & 이름 & "_0"
            Else
              실행명령문 = 폴더 & "Nox.exe" & " -clone:" & 이름
              종료명령문 = 폴더 & "Nox.exe" & " -clone:" & 이름 & " -quit:" & 이름
            End If
            활성상태 = False
            버추얼핸들명 = "NoxVMHandle"
          Case 4 '멤우
            기기타입 = "MEmu"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "9999"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더
            버추얼로그파일 = 버추얼파일경로 & "Logs\MEmu.log"
            실행명령문 = 폴더 & "MEmuConsole" & " " & 이름
            종료명령문 = 이름
            활성상태 = False
            버추얼핸들명 = "MEmuHeadless"
          Case 5 '듀오스 우선 DuOS
            기기타입 = "DuOS"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "9999"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더
            버추얼로그파일 = 버추얼파일경로 & "DuOS.vbox"
            실행명령문 = 폴더 & "DuOS"
            종료명령문 = 타이틀
            활성상태 = False
            버추얼핸들명 = ""
          Case 6 '코플레이어
            기기타입 = "KOPlayer"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "9999"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더
            버추얼로그파일 = 버추얼파일경로 & "Logs\VBox.log"
            실행명령문 = 폴더 & "Lancher" & " -n " & 기기이름 & " -t " & 창타이틀
            종료명령문 = 타이틀
            활성상태 = False
            버추얼핸들명 = "VBoxHeadless"
          Case 7 '천천
            기기타입 = "TIANPlayer"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = "127.0.0.1"
            포트번호 = "9999"
            설치폴더 = 폴더
            버추얼파일경로 = 버추얼폴더
            버추얼로그파일 = 버추얼파일경로 & "Logs\VBox.log"
            실행명령문 = 폴더 & "TianTian" & " -n " & 기기이름 & " -t " & 창타이틀
            종료명령문 = 타이틀
            활성상태 = False
            버추얼핸들명 = "VBoxHeadless"
          Case 99 '무선디바이스
            기기타입 = "스마트폰"
            기기이름 = 이름
            창타이틀 = 타이틀
            아이피 = 이름
            포트번호 = "5555"
            설치폴더 = ""
            버추얼파일경로 = ""
            버추얼로그파일 = ""
            실행명령문 = "" 'adb connect
            종료명령문 = "" 'adb disconnect
            활성상태 = False
            버추얼핸들명 = ""
        End Select
      Catch ex As Exception
      End Try
      Return True
    End Function
    ''' <summary>
    ''' The IP is the text before the first colon, so "host:5555" gives "host"; a name without a
    ''' colon is used whole. The device is marked active unconditionally.
    ''' </summary>
    Public Function SET_DEVICE_INFO(ByVal 이름 As String) As Boolean
      Try
        아이피 = 이름.Split(":")(0)
      Catch ex As Exception
        아이피 = 이름
      End Try
      활성상태 = True
      Return True
    End Function
    ''' <summary>
    ''' Scans running processes for this device's window and fills port, PID and active state from
    ''' its log. It always returns True, even when nothing matched, so 활성상태 is the real outcome.
    ''' Processes that exit or refuse access during the scan are skipped.
    ''' </summary>
    Public Function SET_DEVICE_INFO() As Boolean
      For Each p_Data As Process In Process.GetProcesses()
        Try
          Select Case 기기타입
            Case "지니모션"
              If p_Data.ProcessName.ToLower = "player" Then
                ' The title is expected as "Name (info) - host": the text before "(" must equal
                ' 창타이틀, and the text after the first ")" with dashes removed becomes the IP.
                Dim c_Data As String = Trim(p_Data.MainWindowTitle.Replace("Genymotion for personal use -", "")) '지니모션
                If 창타이틀 = Trim(c_Data.Split("(")(0)) Then
                  아이피 = Trim(c_Data.Split(")")(1).Replace("-", ""))
                  종료명령문 = 아이피
                  활성상태 = True
                  Return True
                End If
              End If
            Case "블루스택"
              ' Any hd-frontend process counts; there is no per-instance check.
              If p_Data.ProcessName.ToLower = "hd-frontend" Then
                활성상태 = True
                Return True
              End If
            Case "윈드로이"
              If p_Data.ProcessName.ToLower = "windroye" AndAlso 창타이틀 = Trim(p_Data.MainWindowTitle) Then
                검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                Return True
              End If
            Case "녹스"
              If p_Data.ProcessName.ToLower = "nox" AndAlso 창타이틀 = Trim(p_Data.MainWindowTitle) Then
                검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                Return True
              End If
            Case "MEmu"
              If p_Data.ProcessName.ToLower = "memu" Then
                If Trim(p_Data.MainWindowTitle) = "" Then
                Else
                  Try
                    ' A MEmu title without a dash makes the split throw. In that case the window
                    ' is renamed MEmuV2 once the log shows it active, so the kill and handle
                    ' lookups can later match it by that title.
                    If 창타이틀 = Trim(p_Data.MainWindowTitle.Split("-")(1)) Then
                      검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                      Return True
                    End If
                  Catch ex As Exception
                    검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                    If 활성상태 Then SetWindowText(p_Data.MainWindowHandle, "MEmuV2") : 창타이틀 = "MEmuV2"
                    Return True
                  End Try
                End If
              End If
            Case "DuOS"
              ' DuOS is marked active whatever the .vbox read returns.
              If p_Data.ProcessName.ToLower = "duos" Then
                검색기기목록.겟_INSTALL_VBBOX_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID)
                활성상태 = True
                Return True
              End If
            Case "KOPlayer"
              If p_Data.ProcessName.ToLower = "koplayer" Then
                If 창타이틀 = Trim(p_Data.MainWindowTitle.Split(" ")(0)) Then
                  검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                  Return True
                End If
              End If
            Case "TIANPlayer"
              If p_Data.ProcessName.ToLower = "tiantianplayer" Then
                ' Two spellings of the title prefix are accepted. The window is retitled to 창타이틀
                ' so later exact-title lookups match.
                If 창타이틀 = Trim(p_Data.MainWindowTitle.Split(" ")(0)).Replace("天天模拟器", "TIANTIAN") Then
                  SetWindowText(p_Data.MainWindowHandle, 창타이틀)
                  검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                  Return True
                End If
                If 창타이틀 = Trim(p_Data.MainWindowTitle.Split(" ")(0)).Replace("天天模?器", "TIANTIAN") Then
                  검색기기목록.겟_INSTALL_VB_INFO(버추얼로그파일, 포트번호, 활성상태, 버추얼PID, 버추얼핸들명)
                  SetWindowText(p_Data.MainWindowHandle, 창타이틀)
                  Return True
                End If
              End If
          End Select
        Catch
        End Try
      Next
      Return True
    End Function
    Public Function SET_DEVICES_EMUL_NO(ByVal 문자 As String) As Boolean
      Dim keynum As String = "" 'LINUX 9 0x008
      Dim str() As String = 문자.Split(vbCrLf)
      Dim check As Boolean = False
      Try
        Dim lCount As Integer = str.Count
        If lCount = 1 Then Return False
        For i As Integer = 0 To lCount - 1
          str(i) = str(i).Replace(vbLf, "")
          If InStr(str(i), "add device", CompareMethod.Text) > 0 Then
            ' A line ending in "event3" yields "3", and one ending in "event12" yields "12". The
            ' flag restarts at each device, so an axis line only counts for the device it belongs
            ' to.
            keynum = Right(str(i), 2).Replace("t", "")
            check = False
          End If
          If InStr(str(i), "ABS (0003):", CompareMethod.Text) > 0 Then check = True
          ' The first device whose ABS section contains 0035 wins.
          If check And InStr(str(i).ToLower, "0035", CompareMethod.Text) > 0 Then
            이벤트번호 = keynum
            Return True
          End If
        Next
        이벤트번호 = 3 '스마트폰은 인덱스가 다를수 있음
        기기타입 = "스마트폰"
        ' Reaching here means no device matched. The event number defaults to 3 and the type
        ' becomes a phone, yet True is still returned.
        Return True
      Catch ex As Exception
      End Try
      Return False
    End Function
    Public Function SET_DEVICES_RESOLUCTION(ByVal 구분 As Integer, ByVal 문자 As String) As Boolean
      ' These defaults only seed RES_i. 기기해상도 changes only when an init= line is parsed; otherwise
      ' it keeps its previous value and False is returned.
      Dim RES_i(2) As Integer
      If 구분 = 0 Then
        RES_i(0) = 800 : RES_i(1) = 480
      Else
        RES_i(0) = 480 : RES_i(1) = 800
      End If
      Try
        Dim str() As String = 문자.Split(vbCrLf)
        For j As Integer = 0 To str.Count - 1
          str(j) = str(j).Replace(vbLf, "")
          If Trim(str(j)) <> "" Then
            If InStr(str(j), "init=", CompareMethod.Text) > 0 Then
              str(j) = Replace(str(j), "Display:", "", 1, -1, vbBinaryCompare)
              str(j) = Replace(str(j), "init=", "", 1, -1, vbBinaryCompare)
              str(j) = Trim(str(j))
              ' For example "init=1280x720 320dpi" gives 1280 and 720. With 구분 0 the larger side
              ' becomes X, giving (1280, 720); otherwise the smaller side does, giving (720,
              ' 1280).
              Dim s_Data() As String = str(j).Split("x")
              RES_i(0) = Val(s_Data(0))
              RES_i(1) = Val(s_Data(1).Split(" ")(0))
              If 구분 = 0 Then
                If RES_i(0) < RES_i(1) Then
                  기기해상도 = New Point(RES_i(1), RES_i(0))
                Else
                  기기해상도 = New Point(RES_i(0), RES_i(1))
                End If
              Else
                If RES_i(0) > RES_i(1) Then
                  기기해상도 = New Point(RES_i(1), RES_i(0))
                Else
                  기기해상도 = New Point(RES_i(0), RES_i(1))
                End If
              End If
              Return True
            End If
          End If
        Next
      Catch ex As Exception
      End Try
      Return False
    End Function
    ''' <summary>
    ''' Returns True as soon as the launch is issued. Nothing here waits for the emulator to boot,
    ''' and Shell does not wait either. Phones and unknown types succeed without doing anything.
    ''' </summary>
    Public Function SET_DEVICES_START() As Boolean
      If 기기타입 = "" Or 기기타입 = "스마트폰" Or 기기타입 = "정보없음" Then Return True
      Try
        If 기기타입 = "윈드로이" Then
          Dim p_Data As New Process
          Dim psi_Data As ProcessStartInfo = New ProcessStartInfo
          ' With shell execution the working directory names the folder holding this relative file
          ' name.
          psi_Data.FileName = "Windroye.exe"
          psi_Data.Arguments = 실행명령문
          psi_Data.WorkingDirectory = 설치폴더
          psi_Data.CreateNoWindow = True
          psi_Data.WindowStyle = ProcessWindowStyle.Minimized
          p_Data.StartInfo = psi_Data
          p_Data.Start()
        Else
          Shell(실행명령문, vbMinimizedNoFocus, False)
        End If
        Return True
      Catch ex As Exception
      End Try
      Return False
    End Function
    ''' <summary>
    ''' Reads the PID from the log and force-kills it, repeating while a positive PID is still
    ''' found. It stops when none is found or after 11 attempts, and it always returns True. "0000"
    ''' and "False" from the reader both evaluate to 0.
    ''' </summary>
    Public Function SET_DEVICES_KILL_PID() As Boolean
      If 기기타입 = "" Or 기기타입 = "스마트폰" Or 기기타입 = "정보없음" Then Return True
      If 기기타입 = "블루스택" Or 기기타입 = "DuOS" Then Return True
      Dim 카운트 As Integer = 0
      Do
        Try
          Dim PID As Integer = Val(검색기기목록.겟_INSTALL_VB_PID(버추얼로그파일))
          If PID > 0 Then
            카운트 += 1
            Try
              ' Shell returns without waiting, so the next pass can read the same PID before the
              ' kill completes; that pass counts as another attempt.
              Shell("taskkill -f  /pid " & PID, vbMinimizedFocus, False)
              Application.DoEvents()
            Catch ex As Exception
            End Try
          Else
            Return True
          End If
        Catch
          카운트 += 1
        End Try
      Loop Until 카운트 > 10
      Return True
    End Function
    ''' <summary>
    ''' Each pass kills by PID first. It then looks for the emulator window only when the
    ''' error-dialog sweep closed nothing. A pass that finds no matching window returns True. At
    ''' most one window is closed per pass, followed by a one-second wait, so the next pass checks
    ''' whether it really went away.
    ''' </summary>
    Public Function SET_DEVICES_KILL() As Boolean
      If 기기타입 = "" Or 기기타입 = "스마트폰" Or 기기타입 = "정보없음" Then Return True
      Dim 누적 As Integer = 0
      Do
        Dim 카운트 As Integer = 0
        SET_DEVICES_KILL_PID()
        If 검색기기목록.겟_INSTALL_ERROR_SERCH Then
          For Each p_Data As Process In Process.GetProcesses()
            Try
              Select Case 기기타입
                Case "지니모션"
                  If p_Data.ProcessName = "player" AndAlso InStr(p_Data.MainWindowTitle, 종료명령문, CompareMethod.Text) > 0 Then
                    카운트 += 1
                    p_Data.CloseMainWindow()
                    Delay2_밀리초(1000)
                    Exit For
                  End If
                ' BlueStacks keeps 카운트 at 0, so a single Kill of the frontend ends the loop with
                ' True.
                Case "블루스택"
                  카운트 = 0
                  If p_Data.ProcessName = 종료명령문 Then
                    p_Data.Kill()
                    Delay2_밀리초(1000)
                    Exit For
                  End If
                Case "윈드로이"
                  If p_Data.ProcessName = "Windroye" AndAlso p_Data.MainWindowTitle = 창타이틀 Then
                    카운트 += 1
                    p_Data.Kill()
                    Delay2_밀리초(1000)
                    Exit For
                  End If
                Case "녹스"
                  ' Nox is given its own quit command first, and its window is closed only a
                  ' second later.
                  If p_Data.ProcessName = "Nox" AndAlso p_Data.MainWindowTitle = 창타이틀 Then
                    카운트 += 1
                    Try
                      Shell(종료명령문, vbNormalFocus, False)
                      Delay2_밀리초(1000)
                      p_Data.CloseMainWindow()
                      Delay2_밀리초(1000)
                    Catch ex As Exception
                    End Try
                    Exit For
                  End If
                Case "MEmu"
                  If p_Data.ProcessName.ToLower = "memu" Then
                    If Trim(p_Data.MainWindowTitle) = "" Then
                    Else
                      Try
                        If 창타이틀 = Trim(p_Data.MainWindowTitle.Split("-")(1)) Then
                          카운트 += 1
                          p_Data.CloseMainWindow()
                          Delay2_밀리초(1000)
                          Exit For
                        End If
                      Catch ex As Exception
                        ' A title without a dash is the MEmuV2 name set by SET_DEVICE_INFO.
                        If Trim(p_Data.MainWindowTitle) = "MEmuV2" Then
                          카운트 += 1
                          p_Data.CloseMainWindow()
                          Delay2_밀리초(1000)
                          Exit For
                        End If
                      End Try
                    End If
                  End If
                Case "DuOS"
                  ' The headless process is asked to close on every pass, whether or not the
                  ' frontend matched.
                  If p_Data.ProcessName.ToLower = "duovmheadless" Then p_Data.CloseMainWindow()
                  If p_Data.ProcessName.ToLower = "duos" Then
                    If InStr(p_Data.MainWindowTitle, 종료명령문, CompareMethod.Text) > 0 Then
                      카운트 += 1
                      p_Data.CloseMainWindow()
                      Delay2_밀리초(1000)
                      Exit For
                    End If
                  End If
                Case "KOPlayer"
                  If p_Data.ProcessName = "KOPLAYER" Then
                    If 창타이틀 = p_Data.MainWindowTitle.Split(" ")(0) Then
                      카운트 += 1
                      p_Data.CloseMainWindow()
                      Delay2_밀리초(1000)
                      Exit For
                    End If
                  End If
                Case "TIANPlayer"
                  If p_Data.ProcessName = "TianTianPlayer" Then
                    If 창타이틀 = p_Data.MainWindowTitle.Split(" ")(0).Replace("天天模拟器", "TIANTIAN") Then
                      카운트 += 1
                      p_Data.CloseMainWindow()
                      Delay2_밀리초(1000)
                      Exit For
                    End If
                    If 창타이틀 = p_Data.MainWindowTitle.Split(" ")(0).Replace("天天模?器", "TIANTIAN") Then
                      카운트 += 1
                      p_Data.CloseMainWindow()
                      Delay2_밀리초(1000)
                      Exit For
                    End If
                  End If
              End Select
            Catch
            End Try
          Next
          누적 += 카운트
          If 카운트 = 0 Then
            Return True
          ElseIf 누적 > 10 Then
            Exit Do
          End If
        End If
      Loop
      Return False
    End Function
    ''' <summary>
    ''' Returns the emulator's main window handle: -1 for phones and unknown types, IntPtr.Zero when
    ''' no window matches. Callers must tell these two apart.
    ''' </summary>
    Public Function SET_DEVICES_MINUE() As IntPtr
      If 기기타입 = "" Or 기기타입 = "스마트폰" Or 기기타입 = "정보없음" Then Return New IntPtr(-1)
      For Each p_Data As Process In Process.GetProcesses()
        Try
          Select Case 기기타입
            Case "지니모션"
              If p_Data.ProcessName = "player" Then
                If InStr(p_Data.MainWindowTitle, 종료명령문, CompareMethod.Text) > 0 Then
                  Return p_Data.MainWindowHandle
                End If
              End If
            Case "블루스택"
              If p_Data.ProcessName = 종료명령문 Then
                Return p_Data.MainWindowHandle
              End If
            Case "윈드로이"
              If p_Data.ProcessName = "Windroye" AndAlso p_Data.MainWindowTitle = 창타이틀 Then
                Return p_Data.MainWindowHandle
              End If
            Case "녹스"
              If p_Data.ProcessName = "Nox" AndAlso p_Data.MainWindowTitle = 창타이틀 Then
                Return p_Data.MainWindowHandle
              End If
            Case "MEmu"
              If p_Data.ProcessName.ToLower = "memu" Then
                If Trim(p_Data.MainWindowTitle) = "" Then
                Else
                  Try
                    If 창타이틀 = Trim(p_Data.MainWindowTitle.Split("-")(1)) Then
                      Return p_Data.MainWindowHandle
                    End If
                  Catch ex As Exception
                    If Trim(p_Data.MainWindowTitle) = "MEmuV2" Then
                      Return p_Data.MainWindowHandle
                    End If
                  End Try
                End If
              End If
            Case "DuOS"
              If p_Data.ProcessName.ToLower = "duos" Then
                If InStr(p_Data.MainWindowTitle, 종료명령문, CompareMethod.Text) > 0 Then
                  Return p_Data.MainWindowHandle
                End If
              End If
            Case "KOPlayer"
              If p_Data.ProcessName = "KOPLAYER" Then
                If 창타이틀 = p_Data.MainWindowTitle Then
                  Return p_Data.MainWindowHandle
                End If
              End If
            Case "TIANPlayer"
              If p_Data.ProcessName = "TianTianPlayer" Then
                If p_Data.MainWindowTitle.Replace("天天模拟器", "TIANTIAN") = 창타이틀 Then
                  Return p_Data.MainWindowHandle
                End If
                If p_Data.MainWindowTitle.Replace("天天模?器", "TIANTIAN") = 창타이틀 Then
                  Return p_Data.MainWindowHandle
                End If
              End If
          End Select
        Catch
        End Try
      Next
      Return IntPtr.Zero
    End Function
  End Class
  ''' <summary>
  ''' Finds installed emulators and their instances, reads ports and PIDs from their logs, and
  ''' handles adb, error dialogs and memory trimming across all of them.
  ''' </summary>
  Public Class DEVICES_INSTALL_CLASS
    ''' <summary>
    ''' Reads install locations from HKLM. The 64-bit registry view is tried first and the 32-bit
    ''' view second, when the key or value is missing (OpenSubKey gives Nothing and the chained call
    ''' throws). The result is "" when neither view has it. 21 and 51 read the data folders of
    ''' Windroye and DuOS.
    ''' </summary>
    Public Function 겟_INSTALL_PATH(ByVal 구분 As Integer) As String
      Dim s_Data As String = ""
      Select Case 구분
        Case 0 '지니 설치위치
          Try
            Try
              '지니모션
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\{6D180286-D4DF-40EF-9227-923B9C07C08A}_is1"). _
                                              GetValue("InstallLocation").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\{6D180286-D4DF-40EF-9227-923B9C07C08A}_is1"). _
                                              GetValue("InstallLocation").ToString
            End Try
          Catch ex As Exception
          End Try
          Return s_Data
        Case 1 '블루스택
          Try
            Try
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\BlueStacks").GetValue("InstallDir").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\BlueStacks").GetValue("InstallDir").ToString
            End Try
          Catch ex As Exception
          End Try
          Return s_Data
        Case 2 '윈드로이
          Try
            Try
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                 Microsoft.Win32.RegistryView.Registry64). _
                                        OpenSubKey("SOFTWARE\Windroye").GetValue("InstallDir").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\Windroye").GetValue("InstallDir").ToString
            End Try
          Catch ex As Exception
          End Try
          Return s_Data
        Case 21 '윈드로이 데이터
          Try
            Try
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                 Microsoft.Win32.RegistryView.Registry64). _
                                        OpenSubKey("SOFTWARE\Windroye").GetValue("DataDir").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\Windroye").GetValue("DataDir").ToString
            End Try
          Catch ex As Exception
          End Try
          Return s_Data
        Case 3 'Nox 앱플레이어
          Try
            Try
              '  HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Nox
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Nox").GetValue("UninstallString").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Nox").GetValue("UninstallString").ToString
            End Try
          Catch ex As Exception
          End Try
          ' The uninstall command without the uninstaller's file name leaves the install folder.
          ' It may still carry quotes, which 겟_NOX_LIST removes.
          If s_Data <> "" Then s_Data = s_Data.Replace("Nox_unload.exe", "")
          Return s_Data
        Case 4 'MEmu 앱플레이어
          Try
            Try
              '  HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\MEmu
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\MEmu").GetValue("InstallLocation").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\MEmu").GetValue("InstallLocation").ToString
            End Try
          Catch ex As Exception
          End Try
          If s_Data <> "" Then s_Data = s_Data & "\MEmu\"
          Return s_Data
        Case 5 'DuOS 앱플레이어
          Try
            Try
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\AMI\DuOS").GetValue("InstallDir").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\AMI\DuOS").GetValue("InstallDir").ToString
            End Try
          Catch ex As Exception
          End Try
          Return s_Data
        Case 51 'DuOS 앱플레이어
          Try
            Try
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\AMI\DuOS").GetValue("UserDataDir").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\AMI\DuOS").GetValue("UserDataDir").ToString
            End Try
          Catch ex As Exception
          End Try
          Return s_Data
        Case 6 'KOP 앱플레이어
          Try
            Try
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\KOPLAYER\setup").GetValue("InstallPath").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\KOPLAYER\setup").GetValue("InstallPath").ToString
            End Try
          Catch ex As Exception
          End Try
          ' Callers append file names directly, so the folder must end in a backslash.
          If s_Data <> "" Then s_Data = s_Data & "\"
          Return s_Data
        Case 7 'TIAN 앱플레이어
          Try
            Try 'SOFTWARE\TianTian\setup InstallPath
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry64). _
                                              OpenSubKey("SOFTWARE\TianTian\setup").GetValue("InstallPath").ToString
            Catch ex As Exception
              s_Data = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, _
                                        Microsoft.Win32.RegistryView.Registry32). _
                                              OpenSubKey("SOFTWARE\TianTian\setup").GetValue("InstallPath").ToString
            End Try
          Catch ex As Exception
          End Try
          If s_Data <> "" Then s_Data = s_Data & "\"
          Return s_Data
        Case Else
          Return ""
      End Select
    End Function
    ''' <summary>
    ''' Lists Genymotion devices: every folder X under the user's VirtualBox VMs that has a file
    ''' X\X.vbox mentioning genymotion_vm_name. The folder name serves as both name and title. A
    ''' missing VMs folder leaves the list unchanged.
    ''' </summary>
    Public Sub 겟_GENY_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Try
        Dim sFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\VirtualBox VMs"
        Dim sFile() As String = IO.Directory.GetFileSystemEntries(sFolder)
        Try
          For j As Integer = 0 To sFile.Count - 1
            Dim s_Data, sVboxFile As String
            s_Data = sFile(j) & "\" & sFile(j).Replace(sFolder & "\", "") & ".vbox"
            If File.Exists(s_Data) Then
              ' The .vbox is read through a copy with 1 appended, deleted and recreated on every
              ' call. The log readers below use the same pattern.
              Try
                File.Delete(s_Data & "1")
              Catch ex As Exception
              End Try
              Try
                FileCopy(s_Data, s_Data & "1")
              Catch ex As Exception
              End Try
              Try
                Dim sr As New StreamReader(s_Data & "1")
                Dim s_Data2 As String = sr.ReadToEnd
                sr.Close()
                If InStr(s_Data2, "genymotion_vm_name", CompareMethod.Text) > 0 Then
                  Dim 가상기기_ As New DEVICES_LIST_CLASS
                  sVboxFile = sFile(j).Replace(sFolder & "\", "")
                  가상기기_.SET_DEVICE_LIST(0, sVboxFile, sVboxFile, 폴더, sFile(j) & "\")
                  가상기기.Add(가상기기_)
                End If
              Catch
              End Try
            End If
          Next
        Catch ex As Exception
        End Try
      Catch ex As Exception
      End Try
    End Sub
    Public Sub 겟_BLUE_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Try
        Dim 가상기기_ As New DEVICES_LIST_CLASS
        가상기기_.SET_DEVICE_LIST(1, "HD-StartLauncher", "BlueStacks", 폴더, "")
        가상기기.Add(가상기기_)
      Catch
      End Try
    End Sub
    ''' <summary>
    ''' Each host entry in MutiConfig.xml becomes a device. Without that file, the first data-folder
    ''' entry whose name contains "windroye" is used; if there is none, the name stays a single
    ''' quote.
    ''' </summary>
    Public Sub 겟_WIND_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Dim s_NAME, s_TITLE, s_VBOX, s_PATH As String
      Dim sFOLER As String
      Try
        sFOLER = 겟_INSTALL_PATH(21)
        Dim xmlDoc As New System.Xml.XmlDocument
        s_TITLE = "" : s_NAME = "'" : s_PATH = "'"
        Dim s_xmlPath As String = sFOLER & "\config\MutiConfig.xml"
        If File.Exists(s_xmlPath) Then
          Dim s_ChildName As String
          xmlDoc.Load(s_xmlPath)
          Dim dbChildNodes As XmlNodeList = xmlDoc.DocumentElement.ChildNodes
          For Each xnd As XmlNode In dbChildNodes
            s_ChildName = xnd.Name
            Select Case s_ChildName
              Case "host"
                s_TITLE = xnd.Item("name").InnerText.Replace(vbCr, "").Replace(vbLf, "")
                s_NAME = xnd.Item("vbName").InnerText.Replace(vbCr, "").Replace(vbLf, "")
                s_PATH = xnd.Item("vdiPath").InnerText.Replace(vbCr, "").Replace(vbLf, "")
                Dim 가상기기_ As New DEVICES_LIST_CLASS
                가상기기_.SET_DEVICE_LIST(2, s_NAME, s_TITLE, 폴더, s_PATH)
                가상기기.Add(가상기기_)
            End Select
          Next
          ' Returning here keeps the fallback entry from being added after a successful XML read.
          Exit Sub
        Else
          Dim sFile() As String = IO.Directory.GetFileSystemEntries(sFOLER)
          Try
            For j As Integer = 0 To sFile.Count - 1
              If InStr(sFile(j).Replace(sFOLER & "\", ""), "windroye", CompareMethod.Text) > 0 Then
                s_NAME = sFile(j).Replace(sFOLER & "\", "")
                Exit For
              End If
            Next
          Catch
          End Try
          s_PATH = sFOLER
          s_TITLE = "Windroye"
          Dim 가상기기_ As New DEVICES_LIST_CLASS
          가상기기_.SET_DEVICE_LIST(2, s_NAME, s_TITLE, 폴더, s_PATH)
          가상기기.Add(가상기기_)
        End If
      Catch
      End Try
    End Sub
    Public Sub 겟_NOX_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Dim PATH, TITLE, NAME As String
      Try
        '녹스 플레이어
        PATH = 폴더.Replace(Chr(34), "") & "BignoxVMS\"
        TITLE = ""
        NAME = "'"
        Try
          Dim xmlDoc As New System.Xml.XmlDocument
          xmlDoc.Load(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\MultiPlayerManager\multiplayer.xml")
          Dim dbChildNodes As XmlNodeList = xmlDoc.DocumentElement.ChildNodes
          For Each xnd As XmlNode In dbChildNodes
            Select Case xnd.Name
              Case "Instance"
                TITLE = xnd.Attributes.GetNamedItem("name").Value
                ' Ids are stored without the _0 suffix; SET_DEVICE_LIST adds it back for the
                ' default instance.
                NAME = xnd.Attributes.GetNamedItem("id").Value.Replace("_0", "")
                Dim 가상기기_ As New DEVICES_LIST_CLASS
                가상기기_.SET_DEVICE_LIST(3, NAME, TITLE, 폴더, PATH & NAME & "\")
                가상기기.Add(가상기기_)
              Case Else
            End Select
          Next
        Catch ex As Exception
          ' If the player list cannot be read, one default Nox instance is added. Instances
          ' already added before the failure stay in the list as well.
          Dim 가상기기_ As New DEVICES_LIST_CLASS
          가상기기_.SET_DEVICE_LIST(3, "Nox", "녹스 안드로이드 앱플레이어", 폴더, PATH & "Nox\")
          가상기기.Add(가상기기_)
        End Try
      Catch ex As Exception
      End Try
    End Sub
    ''' <summary>
    ''' Every entry under MemuHyperv VMS becomes a device named after it.
    ''' </summary>
    Public Sub 겟_MEMU_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Dim s_Folder As String = 폴더 & "MemuHyperv VMS"
      Dim sFile() As String = IO.Directory.GetFileSystemEntries(s_Folder)
      Try
        For j As Integer = 0 To sFile.Count - 1
          Dim 가상기기_ As New DEVICES_LIST_CLASS
          가상기기_.SET_DEVICE_LIST(4, sFile(j).Replace(s_Folder & "\", ""), sFile(j).Replace(s_Folder & "\", ""), 폴더, sFile(j) & "\")
          가상기기.Add(가상기기_)
        Next
      Catch
      End Try
    End Sub
    Public Sub 겟_DUOS_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Dim PATH, TITLE, NAME As String
      Try
        PATH = 겟_INSTALL_PATH(51).Replace(Chr(34), "") & "DuOS\"
        TITLE = "DuOS®"
        NAME = "DuOS"
        Dim 가상기기_ As New DEVICES_LIST_CLASS
        가상기기_.SET_DEVICE_LIST(5, NAME, TITLE, 폴더, PATH)
        가상기기.Add(가상기기_)
      Catch ex As Exception
      End Try
    End Sub
    ''' <summary>
    ''' Each VM node in Multi.xml becomes a device. If the file cannot be read, a single default
    ''' KOPLAYER entry is added.
    ''' </summary>
    Public Sub 겟_KOP_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Dim PATH, TITLE, NAME As String
      Try
        PATH = 폴더 & "deployed\"
        TITLE = "" : NAME = "'"
        Try
          Dim xmlDoc As New System.Xml.XmlDocument
          xmlDoc.Load(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\KOPLAYERData\Multi.xml")
          Dim dbChildNodes As XmlNodeList = xmlDoc.DocumentElement.ChildNodes
          For Each xnd As XmlNode In dbChildNodes
            Select Case xnd.Name
              Case "VM"
                TITLE = xnd.Attributes.GetNamedItem("display").Value
                NAME = xnd.Attributes.GetNamedItem("name").Value
                Dim 가상기기_ As New DEVICES_LIST_CLASS
                가상기기_.SET_DEVICE_LIST(6, NAME, TITLE, 폴더, PATH & NAME & "\")
                가상기기.Add(가상기기_)
              Case Else
            End Select
          Next
        Catch ex As Exception
          Dim 가상기기_ As New DEVICES_LIST_CLASS
          가상기기_.SET_DEVICE_LIST(6, "KOPLAYER", "KOPLAYER", 폴더, PATH & "KOPLAYER\")
          가상기기.Add(가상기기_)
        End Try
      Catch ex As Exception
      End Try
    End Sub
    Public Sub 겟_TIAN_LIST(ByVal 폴더 As String, ByRef 가상기기 As List(Of DEVICES_LIST_CLASS))
      Dim PATH, TITLE, NAME As String
      Try
        PATH = 폴더 & "deployed\"
        TITLE = "" : NAME = "'"
        Try
          Dim xmlDoc As New System.Xml.XmlDocument
          xmlDoc.Load(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\TianTianData\Multi.xml")
          Dim dbChildNodes As XmlNodeList = xmlDoc.DocumentElement.ChildNodes
          For Each xnd As XmlNode In dbChildNodes
            Select Case xnd.Name
              Case "VM"
                TITLE = xnd.Attributes.GetNamedItem("display").Value
                NAME = xnd.Attributes.GetNamedItem("name").Value
                ' The title is normalised the same way SET_DEVICE_INFO normalises the live window
                ' title, so the two compare equal.
                TITLE = TITLE.Replace("天天模拟器", "TIANTIAN")
                TITLE = TITLE.Replace("天天模?器", "TIANTIAN")
                Dim 가상기기_ As New DEVICES_LIST_CLASS
                가상기기_.SET_DEVICE_LIST(7, NAME, TITLE, 폴더, PATH & NAME & "\")
                가상기기.Add(가상기기_)
              Case Else
            End Select
          Next
        Catch ex As Exception
          Dim 가상기기_ As New DEVICES_LIST_CLASS
          가상기기_.SET_DEVICE_LIST(7, "TianTian", "TIANTIAN", 폴더, PATH & "TianTian\")
          가상기기.Add(가상기기_)
        End Try
      Catch ex As Exception
      End Try
    End Sub

    ''' <summary>
    ''' Reads the host port forwarded to guest port 5555 from a .vbox file. 활성 is only ever set to
    ''' False here. The String result is "True", "False" or "9999".
    ''' </summary>
    Public Function 겟_INSTALL_VBBOX_INFO(ByVal 파일명 As String, ByRef 포트 As String, ByRef 활성 As Boolean, ByRef PID As String) As String
      Try
        File.Delete(파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        FileCopy(파일명, 파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        Dim sr As New StreamReader(파일명 & "1")
        Dim s_Data As String = sr.ReadToEnd
        sr.Close()
        Dim line() As String = s_Data.Split(vbLf)
        ' With no line feed in the file, this returns "False" without touching 포트 or 활성.
        If line.Count = 1 Then Return False
        포트 = "9999"
        For i As Integer = 10 To line.Count - 1
          ' Lines before index 10 are skipped. The host port is the third quoted value on the
          ' line: name="adb" proto="1" hostport="5556" guestport="5555" gives 5556.
          If InStr(line(i), "guestport=" & Chr(34) & "5555" & Chr(34), CompareMethod.Text) > 0 Then
            포트 = line(i).Split(Chr(34))(5)
            Exit For
          End If
        Next
        If 포트 <> "9999" Then Return True
      Catch
      End Try
      활성 = False : 포트 = "9999"
      Return "9999"
    End Function
    ''' <summary>
    ''' Reads PID, port and running state from a VirtualBox-style log. The PID counts only if a live
    ''' process named 이전핸들명 has it; otherwise the device is reported inactive. If no port line
    ''' matches, 포트 keeps the value passed in while 활성 still becomes True.
    ''' </summary>
    Public Function 겟_INSTALL_VB_INFO(ByVal 파일명 As String, ByRef 포트 As String, ByRef 활성 As Boolean, ByRef PID As String, ByVal 이전핸들명 As String) As String
      Try
        File.Delete(파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        FileCopy(파일명, 파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        Dim sr As New StreamReader(파일명 & "1")
        Dim s_Data As String = sr.ReadToEnd
        sr.Close()
        Dim line() As String = s_Data.Split(vbCr)
        If line.Count = 1 Then Return False
        For i As Integer = 0 To line.Count - 1
          If InStr(line(i), "Process ID:", CompareMethod.Text) > 0 Then
            ' The line starts with a timestamp holding two colons, so the PID is the fourth piece.
            ' "00:00:01.234 Process ID: 1234" gives " 1234", which converts to 1234 when passed
            ' on.
            PID = line(i).Split(":")(3)
            If 겟_INSTALL_VBOXHANDEL_PID(이전핸들명, PID) Then
              Exit For
            Else
              활성 = False : 포트 = "9999"
              Return "9999"
            End If
          End If
        Next
        ' Port lines are cut at fixed space positions, so one word more or fewer before the port
        ' shifts the result. A failed cut drops to the Catch and reports the device inactive.
        For i As Integer = 10 To line.Count - 1
          If InStr(line(i), "guest port 5555", CompareMethod.Text) > 0 Then
            포트 = line(i).Split(" ")(7)
            Exit For
          ElseIf InStr(line(i), ":5555", CompareMethod.Text) > 0 And InStr(line(i), "guest", CompareMethod.Text) > 0 Then
            포트 = line(i).Split(" ")(6).Split(":")(1)
            Exit For
          ElseIf InStr(line(i), "0.0.0.0:5555", CompareMethod.Text) > 0 Then
            포트 = line(i).Split(" ")(5).Split(":")(1)
            Exit For
          End If
        Next
        ' The power-off marker overrides any port parsed above.
        If InStr(s_Data, "***** Guest state at power off *****", CompareMethod.Text) > 0 Then
          포트 = "9999"
          활성 = False
          Return True
        Else
          활성 = True
          Return True
        End If
      Catch
      End Try
      활성 = False : 포트 = "9999"
      Return "9999"
    End Function
    '결과 값은 PID 로 한다
    Public Function 겟_INSTALL_VB_PID(ByVal 파일명 As String) As String
      Dim s_Data As String
      ' An empty path gives "0000", and a file without carriage returns gives "False". Both read
      ' as 0 through Val, which SET_DEVICES_KILL_PID takes as no process.
      If 파일명 = "" Then Return "0000"
      Try
        File.Delete(파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        FileCopy(파일명, 파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        Dim sr As New StreamReader(파일명 & "1")
        s_Data = sr.ReadToEnd
        sr.Close()
        Dim line() As String = s_Data.Split(vbCr)
        If line.Count = 1 Then Return False
        For i As Integer = 0 To line.Count - 1
          If InStr(line(i), "Process ID:", CompareMethod.Text) > 0 Then
            ' Same timestamp layout as in 겟_INSTALL_VB_INFO: the text after the third colon, still
            ' with its leading space.
            Return line(i).Split(":")(3)
          End If
        Next
      Catch
      End Try
      Return "0000"
    End Function
    Public Function x겟_INSTALL_VB_PORT(ByVal 파일명 As String) As String
      Dim s_Data As String
      If 파일명 = "" Then Return "5555"
      Try
        File.Delete(파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        FileCopy(파일명, 파일명 & "1")
      Catch ex As Exception
      End Try
      Try
        Dim sr As New StreamReader(파일명 & "1")
        s_Data = sr.ReadToEnd
        sr.Close()
        Dim line() As String = s_Data.Split(vbCr)
        If line.Count = 1 Then Return False
        For i As Integer = 0 To line.Count - 1
          If InStr(line(i), "guest port 5555", CompareMethod.Text) > 0 Then
            'host port 5555, guest port 5555, proto TCP
            Return line(i).Split(" ")(7)
          End If
        Next
      Catch
      End Try
      Return "5555"
    End Function
    ''' <summary>
    ''' Renames the emulator's bundled adb to ADB_RE_NAME and copies adb.exe from the current
    ''' working directory in its place. All adb variants are ended first, including those of other
    ''' emulators. This acts only while the renamed file is absent and the original exists, so it
    ''' runs once per folder. Windroye gets the rename only.
    ''' </summary>
    Public Sub 셋_INSTALL_ADB_REPLACE(ByVal 폴더명 As String, ByVal 기기명 As String)
      Dim ADB_NAME As String = "adb.exe"
      Dim ADB_RE_NAME As String = "abd.exe"
      If 기기명 = "블루스택" Then ADB_NAME = "HD-adb.exe" : ADB_RE_NAME = "HD-abd.exe"
      If 기기명 = "녹스" Then ADB_NAME = "Nox_adb.exe" : ADB_RE_NAME = "Nox_abd.exe"
      If Not File.Exists(폴더명 & ADB_RE_NAME) And (File.Exists(폴더명 & ADB_NAME)) Then
        셋_ADB_KILL()
        Try
          IO.File.Move(폴더명 & ADB_NAME, 폴더명 & ADB_RE_NAME)
        Catch ex As Exception
          MsgBox("ADB 초기설정 오류! " & 기기명 & "을(를) 종료후 카카오토를 재실행하세요")
          Exit Sub
        End Try
        Try
          If 기기명 = "윈드로이" Then '그냥 바꾸는것으로 한다.
            Exit Sub
          End If
          IO.File.Copy("adb.exe", 폴더명 & ADB_NAME)
          MsgBox("ADB 초기설정 완료! " & 기기명 & "와(과) 카카오토를 재실행하세요")
        Catch ex As Exception
          MsgBox("ADB 초기설정 오류! " & 기기명 & "을(를) 종료후 카카오토를 재실행하세요")
          Exit Sub
        End Try
      End If
    End Sub
    Public Sub 셋_ADB_KILL()
      For Each objProc As Process In Process.GetProcesses()
        If objProc.ProcessName.ToLower = "adb" Or objProc.ProcessName.ToLower = "nox_adb" Or objProc.ProcessName.ToLower = "hd-adb" Then
          Try
            objProc.Kill()
          Catch ex As Exception
          End Try
        End If
      Next
    End Sub
    Public Function 겟_INSTALL_VBOXHANDEL_PID(ByVal 파일명 As String, ByVal PID As Integer) As Boolean
      For Each p_Data As Process In Process.GetProcesses()
        Try
          If p_Data.ProcessName.ToLower = 파일명.ToLower AndAlso p_Data.Id = PID Then
            Return True
          End If
        Catch
        End Try
      Next
      Return False
    End Function
    ''' <summary>
    ''' Sweeps every process on the machine, not only emulators. Any window whose title contains one
    ''' of these phrases, even just "Error", is killed or closed. Returns False if anything was
    ''' killed or a Tips window closed during this call; closing the Different versions window alone
    ''' leaves the result True.
    ''' </summary>
    Public Function 겟_INSTALL_ERROR_SERCH() As Boolean 'Nox App Player
      Dim PL() As Process = Process.GetProcesses()
      Dim PLL As Process
      Dim re_Data As Boolean = True
      For Each PLL In PL
        Try
          If InStr(PLL.MainWindowTitle, "Runtime Libray", CompareMethod.Text) > 0 Then PLL.Kill() : re_Data = False
          If InStr(PLL.MainWindowTitle, "Error", CompareMethod.Text) > 0 Then PLL.Kill() : re_Data = False
          If InStr(PLL.MainWindowTitle, "Nox App Player", CompareMethod.Text) > 0 Then PLL.Kill() : re_Data = False
          If InStr(PLL.ProcessName, "WerFault", CompareMethod.Text) > 0 Then PLL.Kill() : re_Data = False
          If InStr(PLL.MainWindowTitle, "Different versions", CompareMethod.Text) > 0 Then PLL.CloseMainWindow()
          If InStr(PLL.MainWindowTitle, "KOPLAYER Tips", CompareMethod.Text) > 0 Then PLL.CloseMainWindow() : re_Data = False
          If InStr(PLL.MainWindowTitle, "TianTian Tips", CompareMethod.Text) > 0 Then PLL.CloseMainWindow() : re_Data = False
        Catch
        End Try
      Next
      Return re_Data
    End Function
    Public Function 겟_INSTALL_MESSAGE_SERCH() As Boolean
      Dim PL() As Process = Process.GetProcesses()
      Dim PLL As Process
      For Each PLL In PL
      Next
      Return True
    End Function
    ''' <summary>
    ''' Trims every process whose name contains one of these substrings, including this program's
    ''' own. A name matching several, such as koplayer or tiantianplayer, which also contain player,
    ''' is trimmed more than once.
    ''' </summary>
    Public Sub 셋_MEM_CLEAR()
      For Each p_Data As Process In Process.GetProcesses()
        Try
          If InStr(p_Data.ProcessName.ToLower, "player", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "vbox", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "windroye", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "nox", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "memu", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "hd-", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "sysanex", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "duos", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "koplayer", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
          If InStr(p_Data.ProcessName.ToLower, "tiantianplayer", CompareMethod.Text) > 0 Then 메모리클린.Start(p_Data)
        Catch
        End Try
      Next
    End Sub
    Public Function 겟_INSTALL_PROCESS(ByVal 이름 As String, Optional ByVal 창이름 As String = "") As Process
      Dim PL() As Process = Process.GetProcesses()
      For Each p_Data As Process In PL
        Try
          If p_Data.ProcessName = 이름 Then
            If 창이름 <> "" Then
              If InStr(p_Data.MainWindowTitle, 창이름, CompareMethod.Text) > 0 Then Return p_Data
            End If
          End If
        Catch
        End Try
      Next
      ' Reached when nothing matched or 창이름 was empty. Nothing comes back, so a caller can detect
      ' a miss by Nothing.
      Return Nothing
    End Function
    Public Function 겟_와이파이확인(ByVal 구분 As String) As Integer
      Dim ip_i As Integer = 0
      Try
        ' Gives 1 when the fourth dotted part is above 0, as in "a.b.c.7". Gives 0 when that part
        ' is 0, non-numeric or missing.
        If Val(구분.Split(".")(3)) > 0 Then
          ip_i = 1
        Else
          ip_i = 0 '무선접속(wlan/Wi-Fi0), 라우터(rsmii0)  와이파이 접속 인트라넷
        End If
      Catch ex As Exception
        ip_i = 0
      End Try
      Return ip_i
    End Function
  End Class
  Public Class CLEAR_MEM
    <DllImport("psapi")> _
    Public Shared Function EmptyWorkingSet(ByVal hProcess As System.IntPtr) As Boolean
    End Function
    Public Sub Start(ByVal 프로세스 As Process)
      Try
        Dim s_Data As Long = 프로세스.WorkingSet64
        ' EmptyWorkingSet only moves pages out of the working set; they fault back in when the
        ' process touches them again. Processes whose handle cannot be opened throw here and are
        ' skipped.
        EmptyWorkingSet(프로세스.Handle)
        프로세스.Refresh()
      Catch
      End Try
    End Sub
  End Class
End Module
