Imports Xunit

''' <summary>
''' Selecting a list entry opens a detail form owned by the list, and these tests check that form's
''' labels, picture and text and press its three buttons. xUnit makes a new instance for each test,
''' so the constructor shows the list and Dispose closes it. Newest and Pick take the last owned
''' form as the detail just opened.
''' </summary>
Public Class DetailTests
    Implements IDisposable

    ' The list as the program joins it: Form1's default instance, which the arrow buttons call.
    Private ReadOnly list As Global.Souri.Form1 = Global.Souri.My.MyProject.Forms.Form1

    Public Sub New()
        list.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        list.Close()
    End Sub

    Private Function Newest() As Global.Souri.Souri
        ' This assumes OwnedForms keeps the order the forms were opened in, so the last entry is
        ' the newest detail.
        Return CType(list.OwnedForms(list.OwnedForms.Length - 1), Global.Souri.Souri)
    End Function

    Private Function Pick(ByVal index As Integer) As Global.Souri.Souri
        list.ListBox1.SelectedIndex = index
        Return Newest()
    End Function

    ' Reads the term numbers out of a summary's first line, such as "【初代、５代、７代、１０代】".
    Private Shared Function Terms(ByVal summary As String) As List(Of Integer)
        ' For example, "【初代、５代】" becomes "1、５", which splits into "1" and "５".
        Dim heading = summary.Split(ControlChars.Cr)(0).Trim("【"c, "】"c).Replace("代", "").Replace("初", "1")
        Dim numbers As New List(Of Integer)
        For Each term In heading.Split("、"c)
            ' Full-width digits sit &HFEE0 above ASCII ones, so "５" (&HFF15) maps to "5" (&H35)
            ' before CInt parses it.
            numbers.Add(CInt(String.Concat(term.Select(Function(c) If(c >= "０"c AndAlso c <= "９"c, ChrW(AscW(c) - &HFEE0), c)))))
        Next
        Return numbers
    End Function

    <Fact>
    Public Sub EveryTermOpensItsPersonsDetail()
        Dim people As New List(Of String)
        For index = 0 To list.ListBox1.Items.Count - 1
            Dim entry = CStr(list.ListBox1.Items(index))
            ' The person's name is the text after the entry's last full-width space.
            Dim name = entry.Substring(entry.LastIndexOf("　"c) + 1)
            If Not people.Contains(name) Then people.Add(name)

            Dim detail = Pick(index)
            Assert.Equal(name, list.Text)
            Assert.Same(list, detail.Owner)
            Assert.Contains(index + 1, Terms(detail.Label1.Text))
            ' Label2 holds the person's number in order of first appearance, so someone listed for
            ' several terms keeps one number.
            Assert.Equal(CStr(people.IndexOf(name) + 1), detail.Label2.Text)
            Assert.NotNull(detail.PictureBox1.Image)
            Assert.StartsWith(name & vbCrLf, detail.TextBox1.Text)
            detail.Close()
        Next
        Assert.Equal(58, people.Count)
    End Sub

    <Fact>
    Public Sub NextOpensTheFollowingPersonAndWrapsAfterTheLast()
        ' Entry 89 is the 90th term, and the person after it is number 58, the last one, so a
        ' second click must wrap to 1.
        Dim first = Pick(89)
        first.Button2.PerformClick()
        Dim last = Newest()
        Assert.True(first.IsDisposed)
        Assert.Equal("58", last.Label2.Text)
        Assert.Equal("福田康夫", list.Text)

        last.Button2.PerformClick()
        Assert.True(last.IsDisposed)
        Assert.Equal("1", Newest().Label2.Text)
        Assert.Equal("伊藤博文", list.Text)
    End Sub

    <Fact>
    Public Sub PreviousOpensTheEarlierPersonAndWrapsBeforeTheFirst()
        Dim second = Pick(1)
        second.Button3.PerformClick()
        Dim first = Newest()
        Assert.True(second.IsDisposed)
        Assert.Equal("1", first.Label2.Text)

        first.Button3.PerformClick()
        Assert.True(first.IsDisposed)
        Assert.Equal("58", Newest().Label2.Text)
        Assert.Equal("福田康夫", list.Text)
    End Sub

    <Fact>
    Public Sub BackToTheListRestoresItsTitleAndClosesTheDetail()
        Dim detail = Pick(2)
        Assert.Equal("山縣有朋", list.Text)
        detail.Button1.PerformClick()
        Assert.True(detail.IsDisposed)
        Assert.True(list.Visible)
        Assert.Equal("歴代総理大臣リスト", list.Text)
    End Sub

    <Fact>
    Public Sub NoSelectionAndNoPersonNumberOpenNothing()
        Dim detail = Pick(0)
        list.ListBox1.SelectedIndex = -1
        Assert.Single(list.OwnedForms)

        ' 59 lies past the last person number, so both arrows must neither open a form nor close
        ' this one.
        detail.Label2.Text = "59"
        detail.Button2.PerformClick()
        detail.Button3.PerformClick()
        Assert.Single(list.OwnedForms)
        Assert.False(detail.IsDisposed)
    End Sub

End Class
