' Declares the designer half of a form, holding its picture boxes, panel, labels, buttons and
' search text box as WithEvents fields so handlers can bind to them. It also holds tree-node
' references, drag and move state, rectangles and colour defaults. The constructor builds the
' controls, and Dispose releases the designer's component container before the base form cleans
' up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if releasing the components throws.
        Try
            ' Components are released only on explicit disposal, not during finalization, and only
            ' when a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '필수 요소입니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents S_배열_이미지_색상모드6_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents 트리드래그_패널 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_색상_라벨 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_색상_피커 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상_피커_배경 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상교체3_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_스포이드4_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_스포이드5_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_문자검사_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_유효성검사_서치_버튼 As System.Windows.Forms.Button
    Friend WithEvents 그룹_검색_버튼 As System.Windows.Forms.Button
    Friend WithEvents 그룹_검색_라벨 As System.Windows.Forms.TextBox

    Dim V_카운터 As Integer = 0
    Dim V_루트노드 As L_TREENode
    Dim V_선택노드 As L_TREENode
    Dim V_검색노드 As L_TREENode
    Dim 눌림 As Integer
    Dim 드래그전 As Integer
    Dim 드래그후 As Boolean
    ''' <summary>
    ''' Unlike the other node fields, this one starts as a new node instead of Nothing.
    ''' </summary>
    Dim 드래그원본노드 As New L_TREENode
    Dim 폼이동좌표 As Rectangle
    Dim 눌림2 As Integer
    ''' <summary>
    ''' A bound of 3 gives four rectangles, indexes 0 to 3.
    ''' </summary>
    Dim 바영역(3) As Rectangle
    Dim 바이동좌표 As Rectangle
    Dim 색상교체위치 As Integer = 0
    Dim 색상모드위치 As Integer = 0
    Dim 색상필터위치 As Integer = 0

    Public 내부외부상황 As Integer = 0

    Dim 색상픽커컬러 As Color = Color.Black

    ''' <summary>
    ''' InitializeComponent must run first so that the WithEvents controls exist before any other
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
