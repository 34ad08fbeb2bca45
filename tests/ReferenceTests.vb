Public Class ReferenceTests
    Inherits Driver

    ' A リンク先 entry goes on to Process.Start, which Mono on Linux cannot do for a URL; this
    ' ダウンロード先 entry stops at the clipboard and the notice.
    <Fact>
    Public Sub DownloadEntry_CopiesItsAddress_AndShowsTheNotice()
        SelectTab("TabPage_Sansyou")
        Click("Label_22_Sansyou")
        Assert.Equal("https://www.jrs.Or.jp/activities/guidelines/file/039050000j.pdf", Clipboard.GetText())
        Assert.Equal({"日本人のスパイログラムと動脈血液ガス分圧基準値", "ダウンロード先 ： クリップボードにコピーしました。", Iro("iro_OK").ToArgb().ToString()}, Notices.Single())
    End Sub
End Class
