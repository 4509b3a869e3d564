Public Class StartTests
    <Fact>
    Public Sub 시작하면_메인창이_편집기와_속성창을_품고_폴더와_버전을_보인다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  Assert.True(폼.Visible)
                  Assert.Same(폼.메인_패널, C_스크립_메인_폼.Parent)
                  Assert.Same(폼.속성_패널, C_스크립_속성_폼.Parent)
                  Assert.Equal(버전, 폼.버전정보_라벨.Text)
                  For Each 폴더 In {"LOG", "SET", "SCRIPT", "SCREEN"}
                      Assert.True(Directory.Exists(Path.Combine(C_실행경로, 폴더)), 폴더)
                  Next
                  Assert.Equal("메인", C_스크립_메인_폼.TreeView4.SelectedNode.Text)
              End Sub)
    End Sub
End Class
