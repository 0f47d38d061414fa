''' <summary>
''' Shows a list of numbered terms and opens a detail window for whichever entry is picked. On load
''' the terms array is copied item by item into ListBox1, so each list index equals its array index.
''' A selection change adds one to that index, and a Select Case sends the resulting term number to
''' one of the souriN methods. Several term numbers call the same method, so there are 58 such
''' methods for 91 entries. Each method follows the same steps: set this window's title, create a
''' Souri window owned by this form and show it, then fill its two labels, its picture from an
''' embedded JPEG and its text box from an embedded Shift-JIS text file. The only state kept across
''' selections is this form's title and the list, and every selection builds a fresh window.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Display strings for the list, in order of term. Entry i is term i+1, so the array order must
    ''' match the Case numbers in ListBox1_SelectedIndexChanged. For example, index 4 is the fifth
    ''' term, and Case 5 handles it. Each string carries its own full-width term number, and nothing
    ''' parses it. Reordering or inserting entries shifts every index after that point, so the wrong
    ''' detail window would open.
    ''' </summary>
    Dim terms() As String = {"　初  代　伊藤博文", "　２代目　黒田清隆", "　３代目　山縣有朋", "　４代目　松方正義", _
                             "　５代目　伊藤博文", "　６代目　松方正義", "　７代目　伊藤博文", "　８代目　大隈重信", _
                             "　９代目　山縣有朋", "１０代目　伊藤博文", "１１代目　桂太郎", "１２代目　西園寺公望", _
                             "１３代目　桂太郎", "１４代目　西園寺公望", "１５代目　桂太郎", "１６代目　山本權兵衞", _
                             "１７代目　大隈重信", "１８代目　寺内正毅", "１９代目　原敬", "２０代目　高橋是清", _
                             "２１代目　加藤友三郎", "２２代目　山本權兵衞", "２３代目　清浦奎吾", "２４代目　加藤高明", _
                             "２５代目　若槻禮次郎", "２６代目　田中義一", "２７代目　濱口雄幸", "２８代目　若槻禮次郎", _
                             "２９代目　犬養毅", "３０代目　齋藤實", "３１代目　岡田啓介", "３２代目　廣田弘毅", _
                             "３３代目　林銑十郎", "３４代目　近衞文麿", "３５代目　平沼騏一郎", "３６代目　阿部信行", _
                             "３７代目　米内光政", "３８代目　近衞文麿", "３９代目　近衞文麿", "４０代目　東條英機", _
                             "４１代目　小磯國昭", "４２代目　鈴木貫太郎", "４３代目　東久邇宮稔彦王", "４４代目　幣原喜重郎", _
                             "４５代目　吉田茂", "４６代目　片山哲", "４７代目　芦田均", "４８代目　吉田茂", _
                             "４９代目　吉田茂", "５０代目　吉田茂", "５１代目　吉田茂", "５２代目　鳩山一郎", _
                             "５３代目　鳩山一郎", "５４代目　鳩山一郎", "５５代目　石橋湛山", "５６代目　岸信介", _
                             "５７代目　岸信介", "５８代目　池田勇人", "５９代目　池田勇人", "６０代目　池田勇人", _
                             "６１代目　佐藤榮作", "６２代目　佐藤榮作", "６３代目　佐藤榮作", "６４代目　田中角榮", _
                             "６５代目　田中角榮", "６６代目　三木武夫", "６７代目　福田赳夫", "６８代目　大平正芳", _
                             "６９代目　大平正芳", "７０代目　鈴木善幸", "７１代目　中曾根康弘", "７２代目　中曾根康弘", _
                             "７３代目　中曾根康弘", "７４代目　竹下登", "７５代目　宇野宗佑", "７６代目　海部俊樹", _
                             "７７代目　海部俊樹", "７８代目　宮澤喜一", "７９代目　細川護熙", "８０代目　羽田孜", _
                             "８１代目　村山富市", "８２代目　橋本龍太郎", "８３代目　橋本龍太郎", "８４代目　小渕恵三", _
                             "８５代目　森喜朗", "８６代目　森喜朗", "８７代目　小泉純一郎", "８８代目　小泉純一郎", _
                             "８９代目　小泉純一郎", "９０代目　安倍晋三", "９１代目　福田康夫"}

    ''' <summary>
    ''' Fills the list once at startup. Picking an entry replaces the window title set here with a
    ''' person's name, and リストへ戻る in the detail window sets it back; Label1 keeps showing the
    ''' list heading.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'タイトル名
        Me.Text = "歴代総理大臣リスト"

        ' Counter for the copy loop. The list is filled in array order so that
        ' ListBox1.SelectedIndex later lines up with the Case numbers.
        Dim i As Integer
        ' Runs from 0 to terms.Length - 1, that is 0 through 90 for the 91 entries. For an empty
        ' array the upper bound would be -1 and the body would not run.
        For i = 0 To terms.Length - 1
            ' Appends to whatever ListBox1 already holds. The Case mapping assumes the list holds
            ' exactly these entries starting at index 0, so any item placed ahead of them would
            ' shift every selection by one.
            ListBox1.Items.Add(terms(i))   '総理大臣データを追加
        Next i
    End Sub

    ''' <summary>
    ''' Turns a list selection into a detail window. Each change of selection opens a new Souri
    ''' window, even for a person whose window is already open, because the called method never
    ''' looks for an existing one. All of the work is done in the called souriN method; this handler
    ''' only picks which one.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged


        ' Converts the zero-based index to the one-based term number. With no selection the index
        ' is -1, so the value is 0 and no Case matches.
        Select Case ListBox1.SelectedIndex + 1

            ' The first appearance of a person gets the next unused method number, so methods are
            ' numbered in order of first term: term 1 calls souri1, term 2 calls souri2, and term
            ' 91 calls souri58.
            Case 1
                'タイトル名
                souri1()

            Case 2
                'タイトル名
                souri2()

            Case 3
                'タイトル名
                souri3()

            Case 4
                'タイトル名
                souri4()

            ' Term 5 is a repeat, so it reuses souri1 instead of a new method. The header inside
            ' souri1 lists 初代, ５代, ７代 and １０代 to match Cases 1, 5, 7 and 10, and changing this
            ' mapping means changing that header too.
            Case 5
                'タイトル名
                souri1()

            Case 6
                'タイトル名
                souri4()

            Case 7
                'タイトル名
                souri1()

            ' Term 8 is the first call of souri5, which is why the method number is 5 while the
            ' term is 8. The same method also serves Case 17.
            Case 8
                'タイトル名
                souri5()

            Case 9
                'タイトル名
                souri3()

            Case 10
                'タイトル名
                souri1()

            ' Cases 11, 13 and 15 all call souri6, alternating with souri7 for Cases 12 and 14.
            Case 11
                'タイトル名
                souri6()

            Case 12
                'タイトル名
                souri7()

            Case 13
                'タイトル名
                souri6()

            Case 14
                'タイトル名
                souri7()

            Case 15
                'タイトル名
                souri6()

            ' souri8 is first used here and is used again at Case 22.
            Case 16
                'タイトル名
                souri8()

            Case 17
                'タイトル名
                souri5()

            Case 18
                'タイトル名
                souri9()

            ' From this point the method number trails the term by nine until the next repeat:
            ' term 19 calls souri10, term 20 calls souri11 and term 21 calls souri12.
            Case 19
                'タイトル名
                souri10()

            Case 20
                'タイトル名
                souri11()

            Case 21
                'タイトル名
                souri12()

            Case 22
                'タイトル名
                souri8()

            Case 23
                'タイトル名
                souri13()

            Case 24
                'タイトル名
                souri14()

            Case 25
                'タイトル名
                souri15()

            Case 26
                'タイトル名
                souri16()

            Case 27
                'タイトル名
                souri17()

            Case 28
                'タイトル名
                souri15()

            Case 29
                'タイトル名
                souri18()

            Case 30
                'タイトル名
                souri19()

            Case 31
                'タイトル名
                souri20()

            Case 32
                'タイトル名
                souri21()

            Case 33
                'タイトル名
                souri22()

            Case 34
                'タイトル名
                souri23()

            Case 35
                'タイトル名
                souri24()

            Case 36
                'タイトル名
                souri25()

            Case 37
                'タイトル名
                souri26()

            ' Terms 38 and 39 both repeat term 34 and call souri23, so picking any of the three
            ' entries opens identical windows.
            Case 38
                'タイトル名
                souri23()

            Case 39
                'タイトル名
                souri23()

            Case 40
                'タイトル名
                souri27()

            Case 41
                'タイトル名
                souri28()

            Case 42
                'タイトル名
                souri29()

            Case 43
                'タイトル名
                souri30()

            Case 44
                'タイトル名
                souri31()

            Case 45
                'タイトル名
                souri32()

            Case 46
                'タイトル名
                souri33()

            Case 47
                'タイトル名
                souri34()

            ' Cases 48 through 51 call souri32, the same method as Case 45, so five list entries
            ' open the same content.
            Case 48
                'タイトル名
                souri32()

            Case 49
                'タイトル名
                souri32()

            Case 50
                'タイトル名
                souri32()

            Case 51
                'タイトル名
                souri32()

            ' Cases 52, 53 and 54 share souri35, and its header lists all three.
            Case 52
                'タイトル名
                souri35()

            Case 53
                'タイトル名
                souri35()

            Case 54
                'タイトル名
                souri35()

            Case 55
                'タイトル名
                souri36()

            Case 56
                'タイトル名
                souri37()

            Case 57
                'タイトル名
                souri37()

            ' Cases 58, 59 and 60 share souri38.
            Case 58
                'タイトル名
                souri38()

            Case 59
                'タイトル名
                souri38()

            Case 60
                'タイトル名
                souri38()

            ' Cases 61, 62 and 63 share souri39.
            Case 61
                'タイトル名
                souri39()

            Case 62
                'タイトル名
                souri39()

            Case 63
                'タイトル名
                souri39()

            Case 64
                'タイトル名
                souri40()

            Case 65
                'タイトル名
                souri40()

            Case 66
                'タイトル名
                souri41()

            Case 67
                'タイトル名
                souri42()

            Case 68
                'タイトル名
                souri43()

            Case 69
                'タイトル名
                souri43()

            Case 70
                'タイトル名
                souri44()

            Case 71
                'タイトル名
                souri45()

            Case 72
                'タイトル名
                souri45()

            Case 73
                'タイトル名
                souri45()

            Case 74
                'タイトル名
                souri46()

            Case 75
                'タイトル名
                souri47()

            Case 76
                'タイトル名
                souri48()

            Case 77
                'タイトル名
                souri48()

            Case 78
                'タイトル名
                souri49()

            Case 79
                'タイトル名
                souri50()

            Case 80
                'タイトル名
                souri51()

            Case 81
                'タイトル名
                souri52()

            Case 82
                'タイトル名
                souri53()

            Case 83
                'タイトル名
                souri53()

            Case 84
                'タイトル名
                souri54()

            Case 85
                'タイトル名
                souri55()

            Case 86
                'タイトル名
                souri55()

            ' Cases 87, 88 and 89 share souri56.
            Case 87
                'タイトル名
                souri56()

            Case 88
                'タイトル名
                souri56()

            Case 89
                'タイトル名
                souri56()

            ' Term 90 calls souri57. Its header lists only ９０代, which agrees with no other Case
            ' calling it.
            Case 90
                'タイトル名
                souri57()
            ' Term 91 matches the last array entry (terms.Length is 91). If an entry is added to
            ' the array without a Case here, selecting it silently does nothing.
            Case 91
                'タイトル名
                souri58()
        End Select

    End Sub

    ''' <summary>
    ''' Opens the detail window for Cases 1, 5, 7 and 10. Label2 gets "1", the method's own number
    ''' rather than a term number. Every souriN method repeats this same order of steps, so any
    ''' change to the layout of the Souri window has to be made in all 58 of them.
    ''' </summary>
    Public Sub souri1()

        'タイトル名 
        Me.Text = "伊藤博文"

        ' Creates a new Souri instance on each call. Earlier windows, even for the same person,
        ' stay open beside it.
        Dim souriForm As New Souri
        ' Setting Owner before Show makes this form the owner. The detail window then stays in
        ' front of the list window and is minimized and closed together with it.
        souriForm.Owner = Me
        ' Show is not modal. It returns at once and the list stays usable, so the lines below fill
        ' the window's controls after it is already visible.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【初代、５代、７代、１０代】" + vbCrLf + _
             "■伊藤博文 （ｲﾄｳ ﾋﾛﾌﾞﾐ）" + vbCrLf + _
             "■天保12年9月2日生" + vbCrLf + _
             "■松下村塾出身" + vbCrLf + _
             "■出生地：長州藩/山口県"

        'タイトル名
        souriForm.Label2.Text = "1"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' The resource name is the prefix Souri, a dot and the file name, and it is matched
        ' case-sensitively. A name that is not embedded returns Nothing, and the Bitmap
        ' constructor then throws after the window has already been shown.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.ito_hirofumi.jpg"))

        ' The image stream is left open because a Bitmap built from a stream keeps reading from
        ' it. Closing it the way sr is closed below would break later drawing.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Decodes the bytes as Shift-JIS. This constructor also honours a byte-order mark at the
        ' start of the stream, so a file saved with a UTF-8 mark still reads correctly, while a
        ' UTF-8 file without one would not.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.ito_hirofumi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' Reads the whole text in one call and replaces anything TextBox1 held before.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        ' Closing the reader also closes the resource stream under it. This comes after ReadToEnd
        ' because reading from a closed reader throws.
        sr.Close()

    End Sub

    ''' <summary>
    ''' Serves only Case 2, so its header names a single term, ２代. Label2 gets "2", which here
    ''' happens to equal the term number as well.
    ''' </summary>
    Public Sub souri2()

        'タイトル名 
        Me.Text = "黒田清隆"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２代】" + vbCrLf + _
             "■黒田清隆 （ｸﾛﾀﾞ ｷﾖﾀｶ）" + vbCrLf + _
             "■天保11年10月16日生" + vbCrLf + _
             "■陸軍中将" + vbCrLf + _
             "■出生地：薩摩藩/鹿児島県"

        'タイトル名
        souriForm.Label2.Text = "2"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' GetExecutingAssembly returns the assembly that holds this code, so the jpg and txt must
        ' be embedded in this same project rather than shipped as separate files.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.kuroda_kiyotaka.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.kuroda_kiyotaka.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The text box receives the decoded file as is. Line breaks in the file carry through
        ' unchanged.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 3 and 9, and both are listed in its header. The window title set first is
    ''' the same for either term, so the two list entries cannot be told apart from the title alone.
    ''' </summary>
    Public Sub souri3()
        'タイトル名 
        Me.Text = "山縣有朋"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３代、９代】" + vbCrLf + _
             "■山縣 有朋 （ﾔﾏｶﾞﾀ ｱﾘﾄﾓ）" + vbCrLf + _
             "■天保9年4月22日日生" + vbCrLf + _
             "■松下村塾出身" + vbCrLf + _
             "■出生地：長州藩/山口県"

        'タイトル名
        souriForm.Label2.Text = "3"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' The jpg and the txt share one base name, so renaming an embedded file means changing
        ' both string literals in this method.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.yamagata_aritomo.jpg"))

        souriForm.PictureBox1.Image = bmp


        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.yamagata_aritomo.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 4 and 6. The header joins five lines with vbCrLf, and its first line
    ''' lists the terms that route here; Label2 gets "4".
    ''' </summary>
    Public Sub souri4()
        'タイトル名 
        Me.Text = "松方正義"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' The title of the list window has already changed by this point, since Me.Text is set
        ' before the detail window exists.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４代、６代】" + vbCrLf + _
             "■松方 正義 （ﾏﾂｶﾀ ﾏｻﾖｼ）" + vbCrLf + _
             "■天保6年2月25日生" + vbCrLf + _
             "■藩校造士館出身" + vbCrLf + _
             "■出生地：薩摩藩/鹿児島県"

        'タイトル名
        souriForm.Label2.Text = "4"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.matsukata_masayoshi.jpg"))

        souriForm.PictureBox1.Image = bmp


        Dim sr As System.IO.StreamReader
        ' The encoding name passed to GetEncoding must match one the platform recognises, or the
        ' call throws before any text is read.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.matsukata_masayoshi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 8 and 17. Label2 gets "5", the method number, which differs from both of
    ''' those terms.
    ''' </summary>
    Public Sub souri5()
        'タイトル名 
        Me.Text = "大隈重信"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８代、１７代】" + vbCrLf + _
             "■大隈 重信（ｵｵｸﾏ ｼｹﾞﾉﾌﾞ）" + vbCrLf + _
             "■天保9年2月16日生" + vbCrLf + _
             "■佐賀藩蘭学寮出身" + vbCrLf + _
             "■出生地：佐賀藩/佐賀県"

        'タイトル名
        souriForm.Label2.Text = "5"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' A new Bitmap is decoded on every call, so opening the same person twice loads the image
        ' twice into separate windows.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.ookuma_shigenobu.jpg"))

        souriForm.PictureBox1.Image = bmp


        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.ookuma_shigenobu.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The text is read only after the picture is in place; a failure in the image step leaves
        ' TextBox1 untouched.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Cases 11, 13 and 15, the most terms of any method up to this point. Label2 gets "6".
    ''' </summary>
    Public Sub souri6()
        'タイトル名 
        Me.Text = "桂太郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' Because the detail form is owned, closing the list window also closes this window.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【１１代、１３代、１５代】" + vbCrLf + _
             "■桂太郎（ｶﾂﾗ ﾀﾛｳ）" + vbCrLf + _
             "■弘化4年11月28日生" + vbCrLf + _
             "■陸軍軍人" + vbCrLf + _
             "■出生地：長州藩/山口県"

        'タイトル名
        souriForm.Label2.Text = "6"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.katsura_taro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Each call opens its own stream from the manifest, so two windows never share a reader.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.katsura_taro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 12 and 14, which alternate with souri6's terms. Label2 gets "7".
    ''' </summary>
    Public Sub souri7()
        'タイトル名 
        Me.Text = "西園寺公望"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【１２代、１４代】" + vbCrLf + _
             "■西園寺公望（ｻｲｵﾝｼﾞ ｷﾝﾓﾁ）" + vbCrLf + _
             "■嘉永2年10月23日生" + vbCrLf + _
             "■パリ大出身" + vbCrLf + _
             "■出生地：旧公家/京都府"

        'タイトル名
        souriForm.Label2.Text = "7"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' The image file must be in a format GDI+ can decode. The name ends in .jpg, but decoding
        ' follows the bytes, not the name.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.saionji_kinmochi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.saionji_kinmochi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        ' The reader is closed on the normal path only, after its text has been copied into the
        ' text box.
        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 16 and 22; Label2 gets "8". Its header lists both terms in full-width
    ''' digits, as most headers here do.
    ''' </summary>
    Public Sub souri8()
        'タイトル名 
        Me.Text = "山本權兵衞"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' The window is shown before its labels are set, so for a moment it can display whatever
        ' text the Souri designer gave those controls.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【１６代、２２代】" + vbCrLf + _
             "■山本權兵衞（ﾔﾏﾓﾄ ｺﾞﾝﾍﾞｴ）" + vbCrLf + _
             "■嘉永5年10月15日生" + vbCrLf + _
             "■海軍兵学寮出身" + vbCrLf + _
             "■出生地：薩摩藩/鹿児島県"

        'タイトル名
        souriForm.Label2.Text = "8"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.yamamoto_gonbei.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The same assembly object serves both the image lookup above and this text lookup.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.yamamoto_gonbei.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 18 only. Label2 gets "9", nine less than the term, since eight persons earlier
    ''' in the list have more than one term.
    ''' </summary>
    Public Sub souri9()
        'タイトル名 
        Me.Text = "寺内正毅"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' Returns immediately, so picking another entry right away opens a second window without
        ' closing this one.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【１８代】" + vbCrLf + _
             "■寺内正毅（ﾃﾗｳﾁ ﾏｻﾀｹ）" + vbCrLf + _
             "■嘉永5年2月5日生" + vbCrLf + _
             "■陸軍軍人" + vbCrLf + _
             "■出生地：長州藩/山口県"

        'タイトル名
        souriForm.Label2.Text = "9"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.terauchi_masatake.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.terauchi_masatake.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' Whatever the file holds, including an empty file, becomes the text box content; an empty
        ' resource yields an empty string.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 19 only; Label2 gets "10". Its header and Case number both follow the one-to-one
    ''' pattern that holds from term 18 to term 21.
    ''' </summary>
    Public Sub souri10()
        'タイトル名 
        Me.Text = "原敬"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【１９代】" + vbCrLf + _
             "■原敬（ﾊﾗ ﾀｶｼ）" + vbCrLf + _
             "■安政3年2月9日生" + vbCrLf + _
             "■外務官僚出身" + vbCrLf + _
             "■出生地：盛岡藩/岩手県"

        'タイトル名
        souriForm.Label2.Text = "10"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' The manifest lookup runs at the moment of selection rather than at startup, so a missing
        ' resource shows up only when this entry is picked.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hara_takashi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hara_takashi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        ' Closing here releases the manifest stream for this call; the next selection opens a
        ' fresh one.
        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 20 only; Label2 gets "11".
    ''' </summary>
    Public Sub souri11()
        'タイトル名 
        Me.Text = "高橋是清"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' The Owner set just above takes effect as soon as the window appears.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２０代】" + vbCrLf + _
             "■高橋是清（ﾀｶﾊｼ ｺﾚｷﾖ）" + vbCrLf + _
             "■安政元年閏7月27日生" + vbCrLf + _
             "■日銀総裁出身" + vbCrLf + _
             "■出生地：仙台藩/東京府"

        'タイトル名
        souriForm.Label2.Text = "11"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.takahashi_korekiyo.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.takahashi_korekiyo.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' ReadToEnd returns after the whole stream is consumed, so the text box is filled in one
        ' assignment.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 21 only; Label2 gets "12". This is the last method before the next repeat, Case
    ''' 22, which goes back to souri8.
    ''' </summary>
    Public Sub souri12()
        'タイトル名 
        Me.Text = "加藤友三郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２１代】" + vbCrLf + _
             "■加藤友三郎（ｶﾄｳﾄﾓｻﾞﾌﾞﾛｳ）" + vbCrLf + _
             "■文久元年2月22日生" + vbCrLf + _
             "■海軍兵学寮出身" + vbCrLf + _
             "■出生地：広島藩/広島県"

        'タイトル名
        souriForm.Label2.Text = "12"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.katou_tomosaburou.jpg"))

        ' Replaces any image PictureBox1 held; in a freshly created window that is only what the
        ' designer set.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.katou_tomosaburou.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 23 only; Label2 gets "13". Numbering resumes from here after Case 22 reused
    ''' souri8.
    ''' </summary>
    Public Sub souri13()
        'タイトル名 
        Me.Text = "清浦奎吾"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２３代】" + vbCrLf + _
             "■清浦奎吾（ｷﾖｳﾗ ｹｲｺﾞ）" + vbCrLf + _
             "■嘉永3年2月14日生" + vbCrLf + _
             "■司法官僚出身" + vbCrLf + _
             "■出生地：熊本藩/熊本県"

        'タイトル名
        souriForm.Label2.Text = "13"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.kiyoura_keigo.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The txt resource uses the same base name as the jpg above; both must exist for the
        ' window to fill completely.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.kiyoura_keigo.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 24 only; Label2 gets "14".
    ''' </summary>
    Public Sub souri14()
        'タイトル名 
        Me.Text = "加藤高明"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' Several detail windows can be open at once, each owned by this form.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２４代】" + vbCrLf + _
             "■加藤高明（ｶﾄｳ ﾀｶｱｷ）" + vbCrLf + _
             "■万延元年1月3日生" + vbCrLf + _
             "■外務官僚出身" + vbCrLf + _
             "■出生地：尾張藩/愛知県"

        'タイトル名
        souriForm.Label2.Text = "14"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.katou_takaaki.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.katou_takaaki.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The decoded text ends up in TextBox1 of this method's own window, not of any earlier
        ' one.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 25 and 28; Label2 gets "15". Terms 26 and 27 sit between its two terms
    ''' and have methods of their own.
    ''' </summary>
    Public Sub souri15()
        'タイトル名 
        Me.Text = "若槻禮次郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２５代、２８代】" + vbCrLf + _
             "■若槻禮次郎（ﾜｶﾂｷ ﾚｲｼﾞﾛｳ）" + vbCrLf + _
             "■慶応2年2月5日生" + vbCrLf + _
             "■大蔵官僚出身" + vbCrLf + _
             "■出生地：松江藩/島根県"

        'タイトル名
        souriForm.Label2.Text = "15"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' If the stream is Nothing the Bitmap constructor throws, and the half-filled window stays
        ' open.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.wakatsuki_reijiro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.wakatsuki_reijiro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 26 only; Label2 gets "16".
    ''' </summary>
    Public Sub souri16()
        'タイトル名 
        Me.Text = "田中義一"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２６代】" + vbCrLf + _
             "■田中義一（ﾀﾅｶ ｷﾞｲﾁ）" + vbCrLf + _
             "■元治元年6月22日生" + vbCrLf + _
             "■陸軍軍人出身" + vbCrLf + _
             "■出生地：長州藩/山口県"

        'タイトル名
        souriForm.Label2.Text = "16"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.tanaka_giichi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Shift-JIS maps each Japanese character to one or two bytes, so the text files must be
        ' saved in that code page for the characters to come out right.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.tanaka_giichi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 27 only; Label2 gets "17". Its header uses the prefix 旧暦 on the birth line,
    ''' which is display text only.
    ''' </summary>
    Public Sub souri17()
        'タイトル名 
        Me.Text = "濱口雄幸"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２７代】" + vbCrLf + _
             "■濱口雄幸（ﾊﾏｸﾞﾁ ｵｻﾁ）" + vbCrLf + _
             "■旧暦明治3年4月1日生" + vbCrLf + _
             "■大蔵官僚出身" + vbCrLf + _
             "■出生地：土佐藩/高知県"

        'タイトル名
        souriForm.Label2.Text = "17"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hamaguchi_osachi.jpg"))

        ' The picture is assigned before the text is read, so it is visible even while ReadToEnd
        ' runs.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hamaguchi_osachi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 29 only; Label2 gets "18".
    ''' </summary>
    Public Sub souri18()
        'タイトル名 
        Me.Text = "犬養毅"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【２９代】" + vbCrLf + _
             "■犬養毅（ｲﾇｶｲ ﾂﾖｼ）" + vbCrLf + _
             "■旧暦安政2年4月20日生" + vbCrLf + _
             "■新聞記者出身" + vbCrLf + _
             "■出生地：庭瀬藩/岡山県"

        'タイトル名
        souriForm.Label2.Text = "18"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' The lookup is per call, so replacing the embedded jpg takes effect the next time this
        ' entry is picked after a rebuild.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.inukai_tsuyoshi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.inukai_tsuyoshi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 30 only; Label2 gets "19".
    ''' </summary>
    Public Sub souri19()
        'タイトル名 
        Me.Text = "齋藤實"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' No reference to souriForm is kept once this method returns; the window lives on through
        ' being shown and owned.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３０代】" + vbCrLf + _
             "■齋藤實（ｻｲﾄｳ ﾏｺﾄ）" + vbCrLf + _
             "■安政5年10月27日生" + vbCrLf + _
             "■海軍軍人出身" + vbCrLf + _
             "■出生地：仙台藩/岩手県"

        'タイトル名
        souriForm.Label2.Text = "19"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.saitou_makoto.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.saitou_makoto.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 31 only; Label2 gets "20".
    ''' </summary>
    Public Sub souri20()
        'タイトル名 
        Me.Text = "岡田啓介"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３１代】" + vbCrLf + _
             "■岡田啓介（ｵｶﾀﾞ ｹｲｽｹ）" + vbCrLf + _
             "■旧暦慶応4年1月20日生" + vbCrLf + _
             "■海軍軍人出身" + vbCrLf + _
             "■出生地：越前藩/福井県"

        'タイトル名
        souriForm.Label2.Text = "20"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.okada_keisuke.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The reader is created from the stream that was just looked up; if that lookup returns
        ' Nothing, the constructor throws before any text is read.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.okada_keisuke.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 32 only; Label2 gets "21". The birth-place line names only a prefecture, with no
    ''' domain before a slash.
    ''' </summary>
    Public Sub souri21()
        'タイトル名 
        Me.Text = "廣田弘毅"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３２代】" + vbCrLf + _
             "■廣田弘毅（ﾋﾛﾀ ｺｳｷ）" + vbCrLf + _
             "■明治11年2月14日生" + vbCrLf + _
             "■外務官僚出身" + vbCrLf + _
             "■出生地：福岡県"

        'タイトル名
        souriForm.Label2.Text = "21"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hirota_kouki.jpg"))

        ' The image is assigned to this window's PictureBox1 only; the list window shows no
        ' picture.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hirota_kouki.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 33 only; Label2 gets "22".
    ''' </summary>
    Public Sub souri22()
        'タイトル名 
        Me.Text = "林銑十郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３３代】" + vbCrLf + _
             "■林銑十郎（ﾊﾔｼ ｾﾝｼﾞｭｳﾛｳ）" + vbCrLf + _
             "■明治9年2月23日生" + vbCrLf + _
             "■陸軍軍人出身" + vbCrLf + _
             "■出生地：石川県"

        'タイトル名
        souriForm.Label2.Text = "22"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hayashi_senjyuuro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Decoding happens inside ReadToEnd, not in this constructor, so encoding errors would
        ' surface on the next line.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hayashi_senjyuuro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 34, 38 and 39, with 35 to 37 in between going to other methods. Label2
    ''' gets "23", and the header lists all three terms.
    ''' </summary>
    Public Sub souri23()
        'タイトル名 
        Me.Text = "近衞文麿"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' Because this method can run for three different list entries, several identical windows
        ' can end up open at the same time.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３４代、３８代、３９代】" + vbCrLf + _
             "■近衞文麿（ｺﾉｴ ﾌﾐﾏﾛ）" + vbCrLf + _
             "■明治24年10月12日生" + vbCrLf + _
             "■公家華族出身" + vbCrLf + _
             "■出生地：東京府/東京都"

        'タイトル名
        souriForm.Label2.Text = "23"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.konoe_fumimaro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.konoe_fumimaro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The text shown is the same for all three terms that call this method; nothing here
        ' varies it by term.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 35 only; Label2 gets "24".
    ''' </summary>
    Public Sub souri24()
        'タイトル名 
        Me.Text = "平沼騏一郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３５代】" + vbCrLf + _
             "■平沼騏一郎（ﾋﾗﾇﾏ ｷｲﾁﾛｳ）" + vbCrLf + _
             "■旧暦慶応3年9月28日生" + vbCrLf + _
             "■司法官僚出身" + vbCrLf + _
             "■出生地：津山藩/岡山県"

        'タイトル名
        souriForm.Label2.Text = "24"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' The jpg is decoded fresh for this window; windows do not share Bitmap objects.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hiranuma_kiichiro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hiranuma_kiichiro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 36 only; Label2 gets "25".
    ''' </summary>
    Public Sub souri25()
        'タイトル名 
        Me.Text = "阿部信行"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３６代】" + vbCrLf + _
             "■阿部信行（ｱﾍﾞ ﾉﾌﾞﾕｷ）" + vbCrLf + _
             "■明治8年11月24日生" + vbCrLf + _
             "■陸軍軍人出身" + vbCrLf + _
             "■出生地：石川県"

        'タイトル名
        souriForm.Label2.Text = "25"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.abe_nobuyuki.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' A new reader per call keeps each window's text independent of any other window.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.abe_nobuyuki.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 37 only; Label2 gets "26". The next new method, souri27, is not used until Case
    ''' 40.
    ''' </summary>
    Public Sub souri26()
        'タイトル名 
        Me.Text = "米内光政"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【３７代】" + vbCrLf + _
             "■米内光政（ﾖﾅｲ ﾐﾂﾏｻ）" + vbCrLf + _
             "■明治13年3月2日生" + vbCrLf + _
             "■海軍軍人出身" + vbCrLf + _
             "■出生地：岩手県"

        'タイトル名
        souriForm.Label2.Text = "26"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.yonai_mitsumasa.jpg"))

        ' Setting Image on a visible PictureBox makes it redraw with the new picture.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.yonai_mitsumasa.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 40 only; Label2 gets "27". It is reached after Cases 38 and 39 have gone back to
    ''' souri23.
    ''' </summary>
    Public Sub souri27()
        'タイトル名 
        Me.Text = "東條英機"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４０代】" + vbCrLf + _
             "■東條英機（ﾄｳｼﾞｮｳ ﾋﾃﾞｷ）" + vbCrLf + _
             "■明治17年7月30日生" + vbCrLf + _
             "■陸軍軍人出身" + vbCrLf + _
             "■出生地：岩手県"

        'タイトル名
        souriForm.Label2.Text = "27"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.toujyou_hideki.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.toujyou_hideki.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The header in Label1 and the text from the file are separate sources, so editing one
        ' does not change the other.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 41 only; Label2 gets "28".
    ''' </summary>
    Public Sub souri28()
        'タイトル名 
        Me.Text = "小磯國昭"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４１代】" + vbCrLf + _
             "■小磯國昭（ｺｲｿ ｸﾆｱｷ）" + vbCrLf + _
             "■明治13年3月22日生" + vbCrLf + _
             "■陸軍軍人出身" + vbCrLf + _
             "■出生地：栃木県"

        'タイトル名
        souriForm.Label2.Text = "28"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.koiso_kuniaki.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' As in every method, the reader uses the Shift-JIS code page, so all txt resources must
        ' share that encoding.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.koiso_kuniaki.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 42 only; Label2 gets "29".
    ''' </summary>
    Public Sub souri29()
        'タイトル名 
        Me.Text = "鈴木貫太郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４２代】" + vbCrLf + _
             "■鈴木貫太郎（ｽｽﾞｷ ｶﾝﾀﾛｳ）" + vbCrLf + _
             "■慶応3年12月24日生" + vbCrLf + _
             "■海軍軍人出身" + vbCrLf + _
             "■出生地：関宿藩/千葉県"

        'タイトル名
        souriForm.Label2.Text = "29"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.suzuki_kantaro.jpg"))

        ' The picture is displayed according to PictureBox1's size mode as set on the Souri form;
        ' nothing here resizes it.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.suzuki_kantaro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 43 only; Label2 gets "30". Its name line, unlike most headers here, has no
    ''' reading in parentheses.
    ''' </summary>
    Public Sub souri30()
        'タイトル名 
        Me.Text = "東久邇宮稔彦王"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４３代】" + vbCrLf + _
             "■東久邇宮稔彦王" + vbCrLf + _
             "■明治20年12月3日生" + vbCrLf + _
             "■陸軍軍人出身" + vbCrLf + _
             "■出生地：京都府"

        'タイトル名
        souriForm.Label2.Text = "30"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ' This is the longest resource base name in the class; it has to match the embedded file
        ' name character for character.
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.higashikuninomiya_naruhiko.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.higashikuninomiya_naruhiko.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 44 only; Label2 gets "31".
    ''' </summary>
    Public Sub souri31()
        'タイトル名 
        Me.Text = "幣原喜重郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４４代】" + vbCrLf + _
             "■幣原喜重郎" + vbCrLf + _
             "■明治5年8月11日生" + vbCrLf + _
             "■外務官僚出身" + vbCrLf + _
             "■出生地：大阪府"

        'タイトル名
        souriForm.Label2.Text = "31"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.shidehara_kijyuuro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The stream is read from its start, since a fresh manifest stream is positioned at zero.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.shidehara_kijyuuro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 45, 48, 49, 50 and 51, the most terms of any method. Label2 gets "32".
    ''' Its header writes the term numbers in half-width digits; nothing parses them, so only the
    ''' display differs.
    ''' </summary>
    Public Sub souri32()
        'タイトル名 
        Me.Text = "吉田茂"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' Five list entries lead here, so up to five identical windows can be opened by stepping
        ' through them.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【45、48、49、50、51代】" + vbCrLf + _
             "■吉田茂（ﾖｼﾀﾞ ｼｹﾞﾙ）" + vbCrLf + _
             "■明治11年9月22日生" + vbCrLf + _
             "■外務官僚出身" + vbCrLf + _
             "■出生地：東京府/東京都"

        'タイトル名
        souriForm.Label2.Text = "32"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.yoshida_shigeru.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.yoshida_shigeru.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The same file text serves all five terms.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 46 only; Label2 gets "33". It falls between two of souri32's terms.
    ''' </summary>
    Public Sub souri33()
        'タイトル名 
        Me.Text = "片山哲"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４６代】" + vbCrLf + _
             "■片山哲（ｶﾀﾔﾏ ﾃﾂ）" + vbCrLf + _
             "■明治20年7月28日生" + vbCrLf + _
             "■弁護士出身" + vbCrLf + _
             "■出生地：和歌山県"

        'タイトル名
        souriForm.Label2.Text = "33"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.katayama_tetu.jpg"))

        ' The Bitmap stays alive as long as the window's PictureBox refers to it.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.katayama_tetu.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 47 only; Label2 gets "34". After it, Cases 48 to 51 return to souri32.
    ''' </summary>
    Public Sub souri34()
        'タイトル名 
        Me.Text = "芦田均"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【４７代】" + vbCrLf + _
             "■芦田均（ｱｼﾀﾞ ﾋﾄｼ）" + vbCrLf + _
             "■明治20年11月15日生" + vbCrLf + _
             "■外務官僚出身" + vbCrLf + _
             "■出生地：京都府"

        'タイトル名
        souriForm.Label2.Text = "34"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.ashida_hitoshi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Opening the manifest stream again here is independent of the open image stream above;
        ' the two do not interfere.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.ashida_hitoshi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 52, 53 and 54, three consecutive entries. Label2 gets "35".
    ''' </summary>
    Public Sub souri35()
        'タイトル名 
        Me.Text = "鳩山一郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【５２代、５３代、５４代】" + vbCrLf + _
             "■鳩山一郎（ﾊﾄﾔﾏ ｲﾁﾛｳ）" + vbCrLf + _
             "■明治16年1月1日生" + vbCrLf + _
             "■弁護士出身" + vbCrLf + _
             "■出生地：東京府/東京都"

        'タイトル名
        souriForm.Label2.Text = "35"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hatoyama_ichiro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hatoyama_ichiro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' Moving the selection down through the three entries opens three windows with this same
        ' text.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 55 only; Label2 gets "36".
    ''' </summary>
    Public Sub souri36()
        'タイトル名 
        Me.Text = "石橋湛山"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【５５代】" + vbCrLf + _
             "■石橋湛山（ｲｼﾊﾞｼ ﾀﾝｻﾞﾝ）" + vbCrLf + _
             "■明治17年9月25日生" + vbCrLf + _
             "■東洋経済新報社社長出身" + vbCrLf + _
             "■出生地：山梨県"

        'タイトル名
        souriForm.Label2.Text = "36"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.ishibashi_tanzan.jpg"))

        ' The picture appears as soon as it is assigned, before the text below is loaded.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.ishibashi_tanzan.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 56 and 57; Label2 gets "37".
    ''' </summary>
    Public Sub souri37()
        'タイトル名 
        Me.Text = "岸信介"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【５６代、５７代】" + vbCrLf + _
             "■岸信介（ｷｼ ﾉﾌﾞｽｹ）" + vbCrLf + _
             "■明治29年11月13日生" + vbCrLf + _
             "■商工官僚出身" + vbCrLf + _
             "■出生地：山口県"

        'タイトル名
        souriForm.Label2.Text = "37"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.kishi_nobusuke.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.kishi_nobusuke.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The text box receives this text after the window has been on screen for the whole of
        ' this method.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 58, 59 and 60; Label2 gets "38". The header lists all three terms,
    ''' matching the Select Case.
    ''' </summary>
    Public Sub souri38()
        'タイトル名 
        Me.Text = "池田勇人"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【５８代、５９代、６０代】" + vbCrLf + _
             "■池田勇人（ｲｹﾀﾞ ﾊﾔﾄ）" + vbCrLf + _
             "■明治32年12月3日生" + vbCrLf + _
             "■大蔵官僚出身" + vbCrLf + _
             "■出生地：広島県"

        'タイトル名
        souriForm.Label2.Text = "38"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.ikeda_hayato.jpg"))

        ' Each of the three entries decodes its own copy of the picture.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.ikeda_hayato.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 61, 62 and 63; Label2 gets "39".
    ''' </summary>
    Public Sub souri39()
        'タイトル名 
        Me.Text = "佐藤榮作"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【６１代、６２代、６３代】" + vbCrLf + _
             "■佐藤榮作（ｻﾄｳ ｴｲｻｸ）" + vbCrLf + _
             "■明治34年3月27日生" + vbCrLf + _
             "■運輸官僚出身" + vbCrLf + _
             "■出生地：山口県"

        'タイトル名
        souriForm.Label2.Text = "39"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.satou_eisaku.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The reader is opened on the txt resource, which shares its base name with the jpg above.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.satou_eisaku.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 64 and 65; Label2 gets "40". Its birth line uses the 大正 era, a display
    ''' string only.
    ''' </summary>
    Public Sub souri40()
        'タイトル名 
        Me.Text = "田中角榮"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【６４代、６５代】" + vbCrLf + _
             "■田中角榮（ﾀﾅｶ ｶｸｴｲ）" + vbCrLf + _
             "■大正7年5月4日生" + vbCrLf + _
             "■会社社長出身" + vbCrLf + _
             "■出生地：新潟県"

        'タイトル名
        souriForm.Label2.Text = "40"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.tanaka_kakuei.jpg"))

        ' Assigning the image does not copy the stream; the Bitmap depends on the open stream for
        ' as long as it is in use.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.tanaka_kakuei.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 66 only; Label2 gets "41". Its fourth header line states a school, where most
    ''' methods state a prior career; both are display text.
    ''' </summary>
    Public Sub souri41()
        'タイトル名 
        Me.Text = "三木武夫"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【６６代】" + vbCrLf + _
             "■三木武夫（ﾐｷ ﾀｹｵ）" + vbCrLf + _
             "■明治40年3月17日生" + vbCrLf + _
             "■明治大学法学部卒" + vbCrLf + _
             "■出生地：徳島県"

        'タイトル名
        souriForm.Label2.Text = "41"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.miki_takeo.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.miki_takeo.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' Any characters in the file that are not valid Shift-JIS are replaced during decoding
        ' rather than raising an error.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 67 only; Label2 gets "42".
    ''' </summary>
    Public Sub souri42()
        'タイトル名 
        Me.Text = "福田赳夫"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【６７代】" + vbCrLf + _
             "■福田赳夫（ﾌｸﾀﾞ ﾀｹｵ）" + vbCrLf + _
             "■明治38年1月14日生" + vbCrLf + _
             "■大蔵官僚出身" + vbCrLf + _
             "■出生地：群馬県"

        'タイトル名
        souriForm.Label2.Text = "42"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.fukuda_takeo.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Like the other methods, the encoding is looked up by name on each call.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.fukuda_takeo.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 68 and 69; Label2 gets "43".
    ''' </summary>
    Public Sub souri43()
        'タイトル名 
        Me.Text = "大平正芳"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【６８代、６９代】" + vbCrLf + _
             "■大平正芳（ｵｵﾋﾗ ﾏｻﾖｼ）" + vbCrLf + _
             "■明治43年3月12日生" + vbCrLf + _
             "■大蔵官僚出身" + vbCrLf + _
             "■出生地：香川県"

        'タイトル名
        souriForm.Label2.Text = "43"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.oohira_masayoshi.jpg"))

        ' The window shows its picture even if a later step fails, since this assignment has
        ' already run.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.oohira_masayoshi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 70 only; Label2 gets "44".
    ''' </summary>
    Public Sub souri44()
        'タイトル名 
        Me.Text = "鈴木善幸"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７０代】" + vbCrLf + _
             "■鈴木善幸（ｽｽﾞｷ ｾﾞﾝｺｳ）" + vbCrLf + _
             "■明治44年1月11日生" + vbCrLf + _
             "■漁協役員出身" + vbCrLf + _
             "■出生地：岩手県"

        'タイトル名
        souriForm.Label2.Text = "44"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.suzuki_zenkou.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The reader is closed only after its text has been copied, so TextBox1 keeps its content
        ' after Close.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.suzuki_zenkou.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 71, 72 and 73; Label2 gets "45".
    ''' </summary>
    Public Sub souri45()
        'タイトル名 
        Me.Text = "中曾根康弘"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７１代、７２代、７３代】" + vbCrLf + _
             "■中曾根康弘（ﾅｶｿﾈ ﾔｽﾋﾛ）" + vbCrLf + _
             "■大正7年5月27日生" + vbCrLf + _
             "■内務官僚出身" + vbCrLf + _
             "■出生地：群馬県"

        'タイトル名
        souriForm.Label2.Text = "45"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.nakasone_yasuhiro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.nakasone_yasuhiro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' All three terms show this same text; the header alone lists the three.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 74 only; Label2 gets "46".
    ''' </summary>
    Public Sub souri46()
        'タイトル名 
        Me.Text = "竹下登"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７４代】" + vbCrLf + _
             "■竹下登（ﾀｹｼﾀ ﾉﾎﾞﾙ）" + vbCrLf + _
             "■大正13年2月26日生" + vbCrLf + _
             "■島根県議出身" + vbCrLf + _
             "■出生地：島根県"

        'タイトル名
        souriForm.Label2.Text = "46"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.takeshita_noboru.jpg"))

        ' The window's picture box holds the only reference to this Bitmap.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.takeshita_noboru.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 75 only; Label2 gets "47".
    ''' </summary>
    Public Sub souri47()
        'タイトル名 
        Me.Text = "宇野宗佑"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７５代】" + vbCrLf + _
             "■宇野宗佑（ｳﾉ ｿｳｽｹ）" + vbCrLf + _
             "■大正11年8月27日生" + vbCrLf + _
             "■滋賀県議出身" + vbCrLf + _
             "■出生地：滋賀県"

        'タイトル名
        souriForm.Label2.Text = "47"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.uno_sousuke.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' Each selection opens and later closes its own stream, so repeated selections do not pile
        ' up open readers.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.uno_sousuke.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 76 and 77; Label2 gets "48". Its birth line uses the 昭和 era, which first
    ''' appears in this method.
    ''' </summary>
    Public Sub souri48()
        'タイトル名 
        Me.Text = "海部俊樹"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７６代、７７代】" + vbCrLf + _
             "■海部俊樹（ｶｲﾌ ﾄｼｷ）" + vbCrLf + _
             "■昭和6年1月2日生" + vbCrLf + _
             "■議員秘書出身" + vbCrLf + _
             "■出生地：愛知県"

        'タイトル名
        souriForm.Label2.Text = "48"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.kaifu_toshiki.jpg"))

        ' A new window and a new Bitmap are made for each of the two terms.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.kaifu_toshiki.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 78 only; Label2 gets "49".
    ''' </summary>
    Public Sub souri49()
        'タイトル名 
        Me.Text = "宮澤喜一"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７８代】" + vbCrLf + _
             "■宮澤喜一（ﾐﾔｻﾞﾜ ｷｲﾁ）" + vbCrLf + _
             "■大正8年10月8日生" + vbCrLf + _
             "■大蔵官僚出身" + vbCrLf + _
             "■出生地：広島県"

        'タイトル名
        souriForm.Label2.Text = "49"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.miyazawa_kiichi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.miyazawa_kiichi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The text assignment is the last visible change to the window in this method.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 79 only; Label2 gets "50".
    ''' </summary>
    Public Sub souri50()
        'タイトル名 
        Me.Text = "細川護熙"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【７９代】" + vbCrLf + _
             "■細川護熙（ﾎｿｶﾜ ﾓﾘﾋﾛ）" + vbCrLf + _
             "■昭和13年1月14日生" + vbCrLf + _
             "■熊本県知事出身" + vbCrLf + _
             "■出生地：熊本県"

        'タイトル名
        souriForm.Label2.Text = "50"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hosokawa_morihiro.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' The txt and jpg lookups both go through the same assembly object created above.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hosokawa_morihiro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 80 only; Label2 gets "51".
    ''' </summary>
    Public Sub souri51()
        'タイトル名 
        Me.Text = "羽田孜"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８０代】" + vbCrLf + _
             "■羽田孜（ﾊﾀ ﾂﾄﾑ）" + vbCrLf + _
             "■昭和10年8月24日生" + vbCrLf + _
             "■小田急バス社員出身" + vbCrLf + _
             "■出生地：長野県"

        'タイトル名
        souriForm.Label2.Text = "51"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hata_tsutomu.jpg"))

        ' The image is shown at whatever size the Souri form's PictureBox1 settings give it.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hata_tsutomu.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 81 only; Label2 gets "52".
    ''' </summary>
    Public Sub souri52()
        'タイトル名 
        Me.Text = "村山富市"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８１代】" + vbCrLf + _
             "■村山富市（ﾑﾗﾔﾏ ﾄﾐｲﾁ）" + vbCrLf + _
             "■大正13年3月3日生" + vbCrLf + _
             "■大分県議出身" + vbCrLf + _
             "■出生地：大分県"

        'タイトル名
        souriForm.Label2.Text = "52"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.murayama_tomoichi.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.murayama_tomoichi.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The file text is the only long content in the window; the header holds five short lines.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 82 and 83; Label2 gets "53".
    ''' </summary>
    Public Sub souri53()
        'タイトル名 
        Me.Text = "橋本龍太郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８２代、８３代】" + vbCrLf + _
             "■橋本龍太郎（ﾊｼﾓﾄ ﾘｭｳﾀﾛｳ）" + vbCrLf + _
             "■昭和12年7月29日生" + vbCrLf + _
             "■呉羽紡績社員出身" + vbCrLf + _
             "■出生地：岡山県"

        'タイトル名
        souriForm.Label2.Text = "53"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.hashimoto_ryuutaro.jpg"))

        ' Each of the two terms gets its own window and its own Bitmap.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.hashimoto_ryuutaro.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 84 only; Label2 gets "54".
    ''' </summary>
    Public Sub souri54()
        'タイトル名 
        Me.Text = "小渕恵三"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８４代】" + vbCrLf + _
             "■小渕恵三（ｵﾌﾞﾁ ｹｲｿﾞｳ）" + vbCrLf + _
             "■昭和12年6月25日生" + vbCrLf + _
             "■会社役員出身" + vbCrLf + _
             "■出生地：群馬県"

        'タイトル名
        souriForm.Label2.Text = "54"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.obuchi_keizou.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.obuchi_keizou.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' ReadToEnd loads the whole file into memory; the text files are read in full on each
        ' selection.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 85 and 86; Label2 gets "55".
    ''' </summary>
    Public Sub souri55()
        'タイトル名 
        Me.Text = "森喜朗"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８５代、８６代】" + vbCrLf + _
             "■森喜朗（ﾓﾘ ﾖｼﾛｳ）" + vbCrLf + _
             "■昭和12年7月14日生" + vbCrLf + _
             "■日本工業新聞記者出身" + vbCrLf + _
             "■出生地：石川県"

        'タイトル名
        souriForm.Label2.Text = "55"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.mori_yoshirou.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        ' A missing txt resource gives Nothing here and the reader constructor throws, after the
        ' picture has already been shown.
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.mori_yoshirou.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Reached from Cases 87, 88 and 89; Label2 gets "56". Its name line has no reading in
    ''' parentheses.
    ''' </summary>
    Public Sub souri56()
        'タイトル名 
        Me.Text = "小泉純一郎"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【８７代、８８代、８９代】" + vbCrLf + _
             "■小泉純一郎" + vbCrLf + _
             "■昭和17年1月8日生" + vbCrLf + _
             "■議員秘書出身" + vbCrLf + _
             "■出生地：神奈川県"

        'タイトル名
        souriForm.Label2.Text = "56"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.koizumi_jyunichirou.jpg"))

        ' Three list entries lead here, each decoding the picture again for its own window.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.koizumi_jyunichirou.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 90 only; Label2 gets "57".
    ''' </summary>
    Public Sub souri57()
        'タイトル名 
        Me.Text = "安倍晋三"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【９０代】" + vbCrLf + _
             "■安倍晋三（ｱﾍﾞ ｼﾝｿﾞｳ）" + vbCrLf + _
             "■昭和29年9月21日生" + vbCrLf + _
             "■神戸製鋼所社員出身" + vbCrLf + _
             "■出生地：山口県"

        'タイトル名
        souriForm.Label2.Text = "57"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.abe_sinzou.jpg"))

        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.abe_sinzou.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' As in every method, the text box content comes only from the file and not from the
        ' header strings above.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        sr.Close()
    End Sub

    ''' <summary>
    ''' Serves Case 91, the last entry in terms, and Label2 gets "58", the highest method number. An
    ''' entry added after it would need both a new Case and a new method like this one.
    ''' </summary>
    Public Sub souri58()
        'タイトル名 
        Me.Text = "福田康夫"

        Dim souriForm As New Souri
        souriForm.Owner = Me
        ' As with every other entry, picking the last item opens a new owned window and leaves
        ' earlier ones open.
        souriForm.Show()

        '総理大臣 情報
        souriForm.Label1.Text = "【９１代】" + vbCrLf + _
             "■福田康夫（ﾌｸﾀﾞ ﾔｽｵ）" + vbCrLf + _
             "■昭和11年7月16日生" + vbCrLf + _
             "■丸善石油社員出身" + vbCrLf + _
             "■出生地：群馬県"

        'タイトル名
        souriForm.Label2.Text = "58"

        '写真
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim bmp As New System.Drawing.Bitmap( _
            assembly.GetManifestResourceStream( _
                "Souri.fukuda_yasuo.jpg"))

        ' The final image assignment in the class follows the same rule: the stream it came from
        ' stays open.
        souriForm.PictureBox1.Image = bmp

        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader( _
              assembly.GetManifestResourceStream("Souri.fukuda_yasuo.txt"), _
                  System.Text.Encoding.GetEncoding("shift-jis"))

        ' The reader's full text fills this window's TextBox1, completing the last detail window.
        souriForm.TextBox1.Text = sr.ReadToEnd()

        ' Closing the reader here also closes the txt resource stream for this call.
        sr.Close()
    End Sub

    Private Sub Label1_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.ParentChanged

    End Sub
End Class
