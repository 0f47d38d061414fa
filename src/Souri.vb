Imports System.Drawing


''' <summary>
''' Shows one leader's picture and profile. The hidden Label2 holds this entry's number as text, "1"
''' through "58", and both arrow buttons use it to pick the neighbouring entry.
''' </summary>
Public Class Souri


    ''' <summary>
    ''' Handles ties this empty method to Label1, so deleting Label1 in the designer stops the build
    ''' until this handler is removed as well.
    ''' </summary>
    Private Sub Label1_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.ParentChanged

    End Sub

    ''' <summary>
    ''' Because Souri_Load makes the box read-only, this event is raised when code assigns
    ''' TextBox1.Text, and the body does nothing with the change.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


    End Sub


    ''' <summary>
    ''' Clicking the picture runs this empty body, so the image has no click behaviour.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Load is raised once, before the form is displayed for the first time, so these settings are
    ''' in place before any profile text is seen.
    ''' </summary>
    Private Sub Souri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReadOnly stops the user from editing, but code can still assign Text, which is how a
        ' profile can be written into the box.
        TextBox1.ReadOnly = True
        ' A read-only TextBox normally draws with the grey control colour, so white is set after
        ' ReadOnly to keep the profile looking like plain text.
        TextBox1.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Goes back from a profile to the list by creating the list form anew rather than reusing an
    ''' existing window.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This compares the button's caption with the exact string set in the designer. If the
        ' caption is edited or translated without changing this check, the button does nothing.
        If Button1.Text = "リストへ戻る" Then
            ' Each click builds a new Form1 object, separate from any list form that may already
            ' be open.
            Dim listForm As New Form1
            ' With this form as its owner, the list window is never displayed behind the profile
            ' while both are open.
            listForm.Owner = Me
            ' Show is modeless, so execution goes straight on to the title and Close lines without
            ' waiting for the list to be closed.
            listForm.Show()
            ' This form's Owner is the list, which gets its title back. A null Owner throws here.
            Owner.Text = "歴代総理大臣リスト"
            ' Close comes after Show, so the list is already on screen when this profile goes
            ' away.
            Close()

        End If




    End Sub

    ''' <summary>
    ''' Next button: for a label N from 1 to 57 it calls the souri method numbered N + 1, e.g. "12"
    ''' calls souri13, and "58" wraps as noted further down.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Label2.Text is compared as a string, so only "1" to "58" match. Empty text, padding, or
        ' forms like "01" fall through, and the click does nothing.
        Select Case Label2.Text
            Case "1"
                ' In every case the neighbouring entry is opened through Form1 first, and only
                ' then is this form closed.
                Form1.souri2()
                ' Close is reached only after souri2 returns, so an exception inside souri2 leaves
                ' this profile open.
                Close()
            Case "2"
                Form1.souri3()
                Close()


            Case "3"
                Form1.souri4()
                Close()


            Case "4"
                Form1.souri5()
                Close()

            Case "5"
                Form1.souri6()
                Close()

            Case "6"
                Form1.souri7()
                Close()

            Case "7"
                Form1.souri8()
                Close()

            Case "8"
                Form1.souri9()
                Close()
            Case "9"
                Form1.souri10()
                Close()

            ' "10" is matched as whole text, so it never collides with the "1" case even though it
            ' starts with the same character.
            Case "10"
                Form1.souri11()
                Close()

            Case "11"
                Form1.souri12()
                Close()
            Case "12"
                Form1.souri13()
                Close()

            Case "13"
                Form1.souri14()
                Close()
            Case "14"
                Form1.souri15()
                Close()


            Case "15"
                Form1.souri16()
                Close()


            Case "16"
                Form1.souri17()
                Close()


            Case "17"
                Form1.souri18()
                Close()


            Case "18"
                Form1.souri19()
                Close()

            Case "19"
                Form1.souri20()
                Close()

            ' Each call must be exactly one above its case label; a wrong number here makes Next
            ' skip or repeat an entry without any error.
            Case "20"
                Form1.souri21()
                Close()

            Case "21"
                Form1.souri22()
                Close()

            Case "22"
                Form1.souri23()
                Close()
            Case "23"
                Form1.souri24()
                Close()

            Case "24"
                Form1.souri25()
                Close()

            Case "25"
                Form1.souri26()
                Close()
            Case "26"
                Form1.souri27()
                Close()

            Case "27"
                Form1.souri28()
                Close()
            Case "28"
                Form1.souri29()
                Close()


            Case "29"
                Form1.souri30()
                Close()


            Case "30"
                Form1.souri31()
                Close()


            Case "31"
                Form1.souri32()
                Close()


            Case "32"
                Form1.souri33()
                Close()

            Case "33"
                Form1.souri34()
                Close()

            Case "34"
                Form1.souri35()
                Close()

            Case "35"
                Form1.souri36()
                Close()

            Case "36"
                Form1.souri37()
                Close()
            ' Select Case stops at the first matching label, so if a number were listed twice,
            ' only its first case would ever run.
            Case "37"
                Form1.souri38()
                Close()
            Case "38"
                Form1.souri39()
                Close()
            Case "39"
                Form1.souri40()
                Close()
            Case "40"
                Form1.souri41()
                Close()
            Case "41"
                Form1.souri42()
                Close()
            Case "42"
                Form1.souri43()
                Close()
            Case "43"
                Form1.souri44()
                Close()
            Case "44"
                Form1.souri45()
                Close()
            Case "45"
                Form1.souri46()
                Close()
            Case "46"
                Form1.souri47()
                Close()
            Case "47"
                Form1.souri48()
                Close()
            Case "48"
                Form1.souri49()
                Close()
            Case "49"
                Form1.souri50()
                Close()
            Case "50"
                Form1.souri51()
                Close()
            Case "51"
                Form1.souri52()
                Close()
            Case "52"
                Form1.souri53()
                Close()
            Case "53"
                Form1.souri54()
                Close()
            Case "54"
                Form1.souri55()
                Close()
            Case "55"
                Form1.souri56()
                Close()
            Case "56"
                Form1.souri57()
                Close()
            Case "57"
                ' "57" leads to souri58, the highest method this handler calls; no case here opens
                ' a number above 58.
                Form1.souri58()
                Close()
            ' This case wraps around: next after 58 is 1. If entries are added, this case and the
            ' "1" case in Button3_Click have to move to the new last number.
            Case "58"
                ' With this case the Next chain forms a loop: from "58" Next opens souri1, and
                ' Previous from "1" opens souri58 again.
                Form1.souri1()
                Close()
        End Select

    End Sub

    ''' <summary>
    ''' Both arrow handlers read only Label2, so whatever fills in a profile must set Label2 to that
    ''' entry's number, or neither arrow responds.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This is the mirror of Button2_Click: each number N goes to N − 1. For example, "37"
        ' opens souri36.
        Select Case Label2.Text
            Case "1"
                ' Previous before 1 wraps around to 58, the last entry.
                Form1.souri58()
                Close()
            Case "2"
                ' "2" steps back to souri1, the first entry; only the "1" case wraps to the end.
                Form1.souri1()
                Close()


            Case "3"
                Form1.souri2()
                Close()


            Case "4"
                Form1.souri3()
                Close()

            Case "5"
                Form1.souri4()
                Close()

            Case "6"
                Form1.souri5()
                Close()
            Case "7"
                Form1.souri6()
                Close()

            Case "8"
                Form1.souri7()
                Close()


            Case "9"
                Form1.souri8()
                Close()


            ' "10" opens souri9, dropping to one digit; since the text is compared whole, "10" is
            ' never confused with "1".
            Case "10"
                Form1.souri9()
                Close()


            Case "11"
                Form1.souri10()
                Close()

            Case "12"
                Form1.souri11()
                Close()


            Case "13"
                Form1.souri12()
                Close()


            Case "14"
                Form1.souri13()
                Close()


            Case "15"
                Form1.souri14()
                Close()

            Case "16"
                Form1.souri15()
                Close()

            Case "17"
                Form1.souri16()
                Close()
            Case "18"
                Form1.souri17()
                Close()

            Case "19"
                Form1.souri18()
                Close()
            Case "20"
                Form1.souri19()
                Close()


            Case "21"
                Form1.souri20()
                Close()


            Case "22"
                Form1.souri21()
                Close()


            Case "23"
                Form1.souri22()
                Close()


            Case "24"
                Form1.souri23()
                Close()

            Case "25"
                Form1.souri24()
                Close()

            Case "26"
                Form1.souri25()
                Close()
            Case "27"
                Form1.souri26()
                Close()


            Case "28"
                Form1.souri27()
                Close()


            Case "29"
                Form1.souri28()
                Close()


            Case "30"
                ' As in Next, each call is exactly one below its label; keeping both tables in
                ' step means Next then Previous returns to the same entry, e.g. "30" opens
                ' souri31, whose "31" leads back to souri30.
                Form1.souri29()
                Close()

            Case "31"
                Form1.souri30()
                Close()

            Case "32"
                Form1.souri31()
                Close()
            Case "33"
                Form1.souri32()
                Close()

            Case "34"
                Form1.souri33()
                Close()
            Case "35"
                Form1.souri34()
                Close()
            Case "36"
                Form1.souri35()
                Close()

            Case "37"
                Form1.souri36()
                Close()
            Case "38"
                Form1.souri37()
                Close()
            Case "39"
                Form1.souri38()
                Close()
            Case "40"
                Form1.souri39()
                Close()
            Case "41"
                Form1.souri40()
                Close()
            Case "42"
                Form1.souri41()
                Close()
            Case "43"
                Form1.souri42()
                Close()
            Case "44"
                Form1.souri43()
                Close()
            Case "45"
                Form1.souri44()
                Close()
            Case "46"
                Form1.souri45()
                Close()
            Case "47"
                Form1.souri46()
                Close()
            Case "48"
                Form1.souri47()
                Close()
            Case "49"
                Form1.souri48()
                Close()
            Case "50"
                Form1.souri49()
                Close()
            Case "51"
                Form1.souri50()
                Close()
            Case "52"
                Form1.souri51()
                Close()
            Case "53"
                Form1.souri52()
                Close()

            Case "54"
                Form1.souri53()
                Close()

            Case "55"
                Form1.souri54()
                Close()
            Case "56"
                Form1.souri55()
                Close()

            Case "57"
                Form1.souri56()
                Close()

            Case "58"
                ' Last case: "58" steps back to souri57. Close appears only inside the cases, so
                ' text outside "1" to "58" leaves this form open.
                Form1.souri57()
                Close()

        End Select
    End Sub
End Class
