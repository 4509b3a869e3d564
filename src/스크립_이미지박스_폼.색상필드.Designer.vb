Partial Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상교체_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_색상모드3_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상모드1_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상교체2_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상교체1_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상교체0_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상모드2_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상모드4_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상모드_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_색상모드0_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents 이미지필터_패널 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_색상필터1_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상필터0_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_유효성검사_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_유효성검사_버튼 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_유효성검사_라벨 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_유효성닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 색상조절_라벨1 As System.Windows.Forms.TextBox
    Friend WithEvents 색상조절_라벨2 As System.Windows.Forms.TextBox
    Friend WithEvents 색상조절_라벨3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상필터_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_필터1_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_필터0_라벨 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상필터창_온오프_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_색상모드5_라벨 As System.Windows.Forms.PictureBox
End Class
