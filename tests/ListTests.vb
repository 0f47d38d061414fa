Imports Xunit

''' <summary>
''' Shows the list through its default instance and checks its title and its 91 entries in term
''' order, spot-checking the first, second and last entries.
''' </summary>
Public Class ListTests

    <Fact>
    Public Sub TheListShowsEveryTermInOrder()
        Dim list = Global.Souri.My.MyProject.Forms.Form1
        list.Show()
        Try
            Assert.Equal("歴代総理大臣リスト", list.Text)
            Assert.Equal(91, list.ListBox1.Items.Count)
            Assert.Equal("　初  代　伊藤博文", list.ListBox1.Items(0))
            Assert.Equal("　２代目　黒田清隆", list.ListBox1.Items(1))
            Assert.Equal("９１代目　福田康夫", list.ListBox1.Items(90))
        Finally
            list.Close()
        End Try
    End Sub

End Class
