Partial Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents S_배열_이미지_RH_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_RW_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_RY_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_RX_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_적용_버튼 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_기준좌표_옵션 As sysanex.기준좌표_컨트롤
    Friend WithEvents S_배열_이미지_값_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_이름_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_중복체크_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_스포이드1_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 이미지박스_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 이미지박스_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 이미지박스_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 리스트_패널 As System.Windows.Forms.Panel
    Friend WithEvents 좌표서브_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_아래_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_위로_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_다시찍기_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_삭제_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_자식추가_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_삽입_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_추가_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_프리뷰_패널 As System.Windows.Forms.PictureBox
    Friend WithEvents 이미지리스트_트리 As System.Windows.Forms.TreeView
    Friend WithEvents 포커스 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_Y1_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_X1_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_기준좌표2_옵션 As sysanex.기준좌표_컨트롤
    Friend WithEvents S_배열_이미지_스포이드2_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_인식률_라벨 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_X2_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_Y2_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_스포이드3_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_값_텍스트 As System.Windows.Forms.Label
    Friend WithEvents 이미지박스_도움말_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상조절_패널 As System.Windows.Forms.Panel
    Friend WithEvents 색상조절_바3 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상조절_바2 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상조절_바1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_프리뷰이펙트_패널 As System.Windows.Forms.PictureBox

End Class
