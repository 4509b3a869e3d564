' Designer-generated part of the main form that disposes its component container and holds shared
' fields: integer settings, counters, script name lists, edit-state flags and one Process with its
' ProcessStartInfo.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base disposal even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call and is skipped when
            ' disposing is False, as during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '필수 구성 요소입니다.
    Private components As System.ComponentModel.IContainer

#Region "변수 선언"
    Dim 노드탑 As Integer = 20
    Dim 노드폭 As Integer = 20
    Dim 라인폭 As Integer = 20
    Dim 폰트크기 As Integer = 9
    Dim 간격크기 As Integer = 15

    Dim 노드크기 As New Point(90, 30)
    Dim 간격타입 As Integer = 0

    Private V_카운터 As Integer = 0

    Private 노드히든 As Integer = 0

    Dim 스크립트_이동이름 As New List(Of String)
    Dim 스크립트_변경이름 As New List(Of String)

    Public 스크립편집중 As Boolean = False
    Public 내부외부상황 As Integer = 0
    Public 키다운중 As Integer = 0
    Public 마우스이동스크립트명 As String = ""
    ''' <summary>
    ''' Created once with the form and shared by all callers.
    ''' </summary>
    Public process As New System.Diagnostics.Process()
    Public startInfo As New System.Diagnostics.ProcessStartInfo()
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
