''' <summary>
''' Edits fifteen name/address shortcut pairs stored in an INI file beside the executable, and shows
''' the saved pairs as the captions of fifteen buttons on the 设鬼宝盒 form. GetINI and WriteINI wrap
''' the kernel32 profile API, and every handler reads or writes through them against setinipath.
''' Loading fills thirty text boxes from the file; saving writes every box back and then closes the
''' form; closing rereads the file, so the buttons show what is stored rather than what is typed.
''' Each paste button copies the clipboard into an address box, downloads that page, picks UTF-8 or
''' the default encoding from its first charset= marker, and puts the page title into the matching
''' name box. Pressing Enter in any box saves.
''' </summary>
Public Class 自定义网址
#Region "当程序启动时，读取当前目录下的配置文件"
    '///////////////常量/////////////////////////////////
    Dim appath As String = Application.StartupPath()
    ''' <summary>
    ''' All thirty shortcut keys, netname1..15 and netadd1..15, live in section [renmedor] of this
    ''' file beside the executable.
    ''' </summary>
    Dim setinipath As String = appath & "\renmedor.ini"
    ''' <summary>
    ''' Field initializers run top to bottom, so setinipath must stay declared above this line. The
    ''' theme value read from renmedor.ini is appended to the startup folder with no separator
    ''' added, so the stored value must itself begin with a backslash to name a file inside that
    ''' folder.
    ''' </summary>
    Dim inipath As String = Application.StartupPath() & GetINI("renmedor", "theme", "", setinipath)     '当前主题配置文件路径
    ''' <summary>
    ''' Relies on inipath being set just above, and reads key webleave from section [theme] of the
    ''' theme file chosen there. Both lookups run while the form object is being constructed, before
    ''' its Load event.
    ''' </summary>
    Dim webleave As String = GetINI("theme", "webleave", "", inipath)   '主题样式
    '///////////////声明读取当前目录下的配置文件函数/////////////////////////////////
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String,
           ByVal lpKeyName As String, ByVal lpDefault As String,
           ByVal lpReturnedString As String, ByVal nSize As Integer,
           ByVal lpFileName As String) As Integer
#End Region
#Region "写INI函数"
    ''' <summary>
    ''' These are the ANSI entry points. Names and addresses are converted to the system code page
    ''' on write and read, so characters outside that code page do not round-trip.
    ''' lpString is marshalled in only: Mono's copy-back of a ByVal String throws on a non-ASCII value.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String,
           ByVal lpKeyName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpString As String,
           ByVal lpFileName As String) As Integer
#End Region
#Region "读INI函数"
    ''' <summary>
    ''' Section is the INI section and KeyName is the key. When the key or file is missing,
    ''' lpDefault is returned, which is "" at every call here.
    ''' </summary>
    Public Function GetINI(ByVal Section As String, ByVal KeyName As String,
           ByVal lpDefault As String,
           ByVal FileName As String) As String
        ' strTemp starts as Nothing. LSet pads it to 32768 spaces, which gives the API a writable
        ' buffer of known length.
        Dim strTemp As String
        ' This makes a buffer for the API one longer than an address box's MaxLength. The value is
        ' copied in with a terminating null, so whatever a box holds comes back whole.
        strTemp = LSet(strTemp, 32768)
        ' A ByVal String passed through a Declare to an ANSI entry point acts as a buffer that the
        ' API fills and VB copies back, which is how strTemp receives the value. Len(strTemp)
        ' tells the API how much room it has. The returned character count is ignored, so a found
        ' key and a missing key differ only in the text they leave.
        GetPrivateProfileString(Section, KeyName, lpDefault, strTemp, Len(strTemp), FileName)
        ' The API ends the value with a null character, and everything after that is leftover
        ' padding. InStr gives the 1-based position of the null, so subtracting one gives the
        ' length of the value. For "abc" the null sits at position 4 and Left takes 3 characters.
        GetINI = Strings.Left(strTemp, InStr(strTemp, vbNullChar) - 1)
    End Function
#End Region
#Region "写INI函数"

    ''' <summary>
    ''' Value is written under KeyName. An empty string stores the key with an empty value rather
    ''' than deleting it, and FormClosing treats that as an empty slot.
    ''' The API returns zero when it cannot write the file; that is thrown, for Save to report.
    ''' </summary>
    Public Function WriteINI(ByVal Section As String, ByVal KeyName As String,
           ByVal Value As String,
           ByVal FileName As String) As Long
        ' The function name doubles as its return variable, so callers receive the API's integer
        ' result whenever no exception is raised.
        WriteINI = WritePrivateProfileString(Section, KeyName, Value, FileName)
        ' Raising an exception instead of returning zero means one failed key stops every write
        ' that follows it in B保存_Click, because that handler's single Try surrounds all thirty
        ' calls.
        If WriteINI = 0 Then Throw New IOException(FileName)
    End Function

    ''' <summary>
    ''' Runs on every close: after B保存_Click's Me.Close, after Enter in a box, or from the window's
    ''' own close button. It reads the INI file, not the text boxes, so edits that were never saved,
    ''' including those made by the clear button, do not reach the buttons. Each of the fifteen
    ''' blocks maps keys netnameN and netaddN onto button BnetN of the 设鬼宝盒 form.
    ''' </summary>
    Private Sub 自定义网址_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim temp1, temp1a As String
        ' A missing key comes back as "", the same as a saved empty box, so both count as an empty
        ' slot below.
        temp1 = GetINI("renmedor", "netname1", "", setinipath)
        temp1a = GetINI("renmedor", "netadd1", "", setinipath)
        ' A slot counts as set only when both its name and its address are non-empty. For example,
        ' name "News" with an empty address blanks Bnet1's text. The image is removed only in the
        ' set case, so a blank slot keeps whatever image the button already holds.
        If temp1 = "" Or temp1a = "" Then
            设鬼宝盒.Bnet1.Text = ""
        Else
            设鬼宝盒.Bnet1.Text = temp1
            设鬼宝盒.Bnet1.Image = Nothing
        End If
        ' Same test as slot 1, for the second key pair and Bnet2. Each slot is judged on its own,
        ' so empty slots may sit between set ones.
        Dim temp2, temp2a As String
        temp2 = GetINI("renmedor", "netname2", "", setinipath)
        temp2a = GetINI("renmedor", "netadd2", "", setinipath)
        If temp2 = "" Or temp2a = "" Then
            设鬼宝盒.Bnet2.Text = ""
        Else
            设鬼宝盒.Bnet2.Text = temp2
            设鬼宝盒.Bnet2.Image = Nothing
        End If
        ' Slot 3 follows the same rule. A button's text changes only here, so the 设鬼宝盒 form has to
        ' exist when this form closes.
        Dim temp3, temp3a As String
        temp3 = GetINI("renmedor", "netname3", "", setinipath)
        temp3a = GetINI("renmedor", "netadd3", "", setinipath)
        If temp3 = "" Or temp3a = "" Then
            设鬼宝盒.Bnet3.Text = ""
        Else
            设鬼宝盒.Bnet3.Text = temp3
            设鬼宝盒.Bnet3.Image = Nothing
        End If
        Dim temp4, temp4a As String
        temp4 = GetINI("renmedor", "netname4", "", setinipath)
        temp4a = GetINI("renmedor", "netadd4", "", setinipath)
        If temp4 = "" Or temp4a = "" Then
            设鬼宝盒.Bnet4.Text = ""
        Else
            设鬼宝盒.Bnet4.Text = temp4
            设鬼宝盒.Bnet4.Image = Nothing
        End If
        Dim temp5, temp5a As String
        temp5 = GetINI("renmedor", "netname5", "", setinipath)
        temp5a = GetINI("renmedor", "netadd5", "", setinipath)
        If temp5 = "" Or temp5a = "" Then
            设鬼宝盒.Bnet5.Text = ""
        Else
            设鬼宝盒.Bnet5.Text = temp5
            设鬼宝盒.Bnet5.Image = Nothing
        End If
        Dim temp6, temp6a As String
        temp6 = GetINI("renmedor", "netname6", "", setinipath)
        temp6a = GetINI("renmedor", "netadd6", "", setinipath)
        If temp6 = "" Or temp6a = "" Then
            设鬼宝盒.Bnet6.Text = ""
        Else
            设鬼宝盒.Bnet6.Text = temp6
            设鬼宝盒.Bnet6.Image = Nothing
        End If
        ' Slot 7. Because the name and the image are set together, a set slot always shows text
        ' and no image once this form has closed.
        Dim temp7, temp7a As String
        temp7 = GetINI("renmedor", "netname7", "", setinipath)
        temp7a = GetINI("renmedor", "netadd7", "", setinipath)
        If temp7 = "" Or temp7a = "" Then
            设鬼宝盒.Bnet7.Text = ""
        Else
            设鬼宝盒.Bnet7.Text = temp7
            设鬼宝盒.Bnet7.Image = Nothing
        End If
        Dim temp8, temp8a As String
        temp8 = GetINI("renmedor", "netname8", "", setinipath)
        temp8a = GetINI("renmedor", "netadd8", "", setinipath)
        If temp8 = "" Or temp8a = "" Then
            设鬼宝盒.Bnet8.Text = ""
        Else
            设鬼宝盒.Bnet8.Text = temp8
            设鬼宝盒.Bnet8.Image = Nothing
        End If
        Dim temp9, temp9a As String
        temp9 = GetINI("renmedor", "netname9", "", setinipath)
        temp9a = GetINI("renmedor", "netadd9", "", setinipath)
        If temp9 = "" Or temp9a = "" Then
            设鬼宝盒.Bnet9.Text = ""
        Else
            设鬼宝盒.Bnet9.Text = temp9
            设鬼宝盒.Bnet9.Image = Nothing
        End If
        Dim temp10, temp10a As String
        temp10 = GetINI("renmedor", "netname10", "", setinipath)
        temp10a = GetINI("renmedor", "netadd10", "", setinipath)
        If temp10 = "" Or temp10a = "" Then
            设鬼宝盒.Bnet10.Text = ""
        Else
            设鬼宝盒.Bnet10.Text = temp10
            设鬼宝盒.Bnet10.Image = Nothing
        End If
        ' Slot 11, same read-and-test pattern. Adding a sixteenth slot would need a new block here
        ' and new lines in Load, Save, Clear and a new paste handler.
        Dim temp11, temp11a As String
        temp11 = GetINI("renmedor", "netname11", "", setinipath)
        temp11a = GetINI("renmedor", "netadd11", "", setinipath)
        If temp11 = "" Or temp11a = "" Then
            设鬼宝盒.Bnet11.Text = ""
        Else
            设鬼宝盒.Bnet11.Text = temp11
            设鬼宝盒.Bnet11.Image = Nothing
        End If
        Dim temp12, temp12a As String
        temp12 = GetINI("renmedor", "netname12", "", setinipath)
        temp12a = GetINI("renmedor", "netadd12", "", setinipath)
        If temp12 = "" Or temp12a = "" Then
            设鬼宝盒.Bnet12.Text = ""
        Else
            设鬼宝盒.Bnet12.Text = temp12
            设鬼宝盒.Bnet12.Image = Nothing
        End If
        Dim temp13, temp13a As String
        temp13 = GetINI("renmedor", "netname13", "", setinipath)
        temp13a = GetINI("renmedor", "netadd13", "", setinipath)
        If temp13 = "" Or temp13a = "" Then
            设鬼宝盒.Bnet13.Text = ""
        Else
            设鬼宝盒.Bnet13.Text = temp13
            设鬼宝盒.Bnet13.Image = Nothing
        End If
        Dim temp14, temp14a As String
        temp14 = GetINI("renmedor", "netname14", "", setinipath)
        temp14a = GetINI("renmedor", "netadd14", "", setinipath)
        If temp14 = "" Or temp14a = "" Then
            设鬼宝盒.Bnet14.Text = ""
        Else
            设鬼宝盒.Bnet14.Text = temp14
            设鬼宝盒.Bnet14.Image = Nothing
        End If
        ' The last pair, netname15 and netadd15, maps to Bnet15.
        Dim temp15, temp15a As String
        temp15 = GetINI("renmedor", "netname15", "", setinipath)
        temp15a = GetINI("renmedor", "netadd15", "", setinipath)
        If temp15 = "" Or temp15a = "" Then
            设鬼宝盒.Bnet15.Text = ""
        Else
            设鬼宝盒.Bnet15.Text = temp15
            设鬼宝盒.Bnet15.Image = Nothing
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Fills the thirty boxes from the same keys that FormClosing and B保存_Click use, so opening the
    ''' form and saving without edits writes back identical values. Each GetINI call opens and reads
    ''' the file again through the API.
    ''' </summary>
    Private Sub 自定义网址_Load(sender As Object, e As EventArgs) Handles Me.Load
        '读取所有网址的名称和地址

        webname1.Text = GetINI("renmedor", "netname1", "", setinipath)
        ' Missing keys give empty boxes, so a first run with no INI file shows fifteen blank
        ' slots.
        webadd1.Text = GetINI("renmedor", "netadd1", "", setinipath)
        webname2.Text = GetINI("renmedor", "netname2", "", setinipath)
        webadd2.Text = GetINI("renmedor", "netadd2", "", setinipath)
        webname3.Text = GetINI("renmedor", "netname3", "", setinipath)
        webadd3.Text = GetINI("renmedor", "netadd3", "", setinipath)
        webname4.Text = GetINI("renmedor", "netname4", "", setinipath)
        webadd4.Text = GetINI("renmedor", "netadd4", "", setinipath)
        webname5.Text = GetINI("renmedor", "netname5", "", setinipath)
        webadd5.Text = GetINI("renmedor", "netadd5", "", setinipath)
        webname6.Text = GetINI("renmedor", "netname6", "", setinipath)
        webadd6.Text = GetINI("renmedor", "netadd6", "", setinipath)
        webname7.Text = GetINI("renmedor", "netname7", "", setinipath)
        webadd7.Text = GetINI("renmedor", "netadd7", "", setinipath)
        webname8.Text = GetINI("renmedor", "netname8", "", setinipath)
        webadd8.Text = GetINI("renmedor", "netadd8", "", setinipath)
        webname9.Text = GetINI("renmedor", "netname9", "", setinipath)
        webadd9.Text = GetINI("renmedor", "netadd9", "", setinipath)
        webname10.Text = GetINI("renmedor", "netname10", "", setinipath)
        webadd10.Text = GetINI("renmedor", "netadd10", "", setinipath)
        webname11.Text = GetINI("renmedor", "netname11", "", setinipath)
        webadd11.Text = GetINI("renmedor", "netadd11", "", setinipath)
        webname12.Text = GetINI("renmedor", "netname12", "", setinipath)
        webadd12.Text = GetINI("renmedor", "netadd12", "", setinipath)
        webname13.Text = GetINI("renmedor", "netname13", "", setinipath)
        webadd13.Text = GetINI("renmedor", "netadd13", "", setinipath)
        webname14.Text = GetINI("renmedor", "netname14", "", setinipath)
        webadd14.Text = GetINI("renmedor", "netadd14", "", setinipath)
        webname15.Text = GetINI("renmedor", "netname15", "", setinipath)
        ' Slot 15 is the last key pair that is read; higher-numbered keys in the file are ignored.
        webadd15.Text = GetINI("renmedor", "netadd15", "", setinipath)

    End Sub


    ''' <summary>
    ''' Writes name then address for slots 1 to 15, in that order. WriteINI throws on the first key
    ''' the API cannot write, which skips every later key, so a failure can leave the early slots
    ''' updated and the later ones holding their earlier values.
    ''' </summary>
    Private Sub B保存_Click(sender As Object, e As EventArgs) Handles B保存.Click
        Try
            ' Box text is written exactly as it stands, leading and trailing spaces included, and
            ' an empty box stores an empty value under the key.
            WriteINI("renmedor", "netname1", webname1.Text, setinipath)
            WriteINI("renmedor", "netadd1", webadd1.Text, setinipath)

            WriteINI("renmedor", "netname2", webname2.Text, setinipath)
            WriteINI("renmedor", "netadd2", webadd2.Text, setinipath)

            WriteINI("renmedor", "netname3", webname3.Text, setinipath)
            WriteINI("renmedor", "netadd3", webadd3.Text, setinipath)

            WriteINI("renmedor", "netname4", webname4.Text, setinipath)
            WriteINI("renmedor", "netadd4", webadd4.Text, setinipath)

            WriteINI("renmedor", "netname5", webname5.Text, setinipath)
            WriteINI("renmedor", "netadd5", webadd5.Text, setinipath)

            WriteINI("renmedor", "netname6", webname6.Text, setinipath)
            WriteINI("renmedor", "netadd6", webadd6.Text, setinipath)

            WriteINI("renmedor", "netname7", webname7.Text, setinipath)
            WriteINI("renmedor", "netadd7", webadd7.Text, setinipath)

            WriteINI("renmedor", "netname8", webname8.Text, setinipath)
            WriteINI("renmedor", "netadd8", webadd8.Text, setinipath)

            WriteINI("renmedor", "netname9", webname9.Text, setinipath)
            WriteINI("renmedor", "netadd9", webadd9.Text, setinipath)

            WriteINI("renmedor", "netname10", webname10.Text, setinipath)
            WriteINI("renmedor", "netadd10", webadd10.Text, setinipath)

            WriteINI("renmedor", "netname11", webname11.Text, setinipath)
            WriteINI("renmedor", "netadd11", webadd11.Text, setinipath)

            WriteINI("renmedor", "netname12", webname12.Text, setinipath)
            WriteINI("renmedor", "netadd12", webadd12.Text, setinipath)

            WriteINI("renmedor", "netname13", webname13.Text, setinipath)
            WriteINI("renmedor", "netadd13", webadd13.Text, setinipath)

            WriteINI("renmedor", "netname14", webname14.Text, setinipath)
            WriteINI("renmedor", "netadd14", webadd14.Text, setinipath)

            WriteINI("renmedor", "netname15", webname15.Text, setinipath)
            WriteINI("renmedor", "netadd15", webadd15.Text, setinipath)

        Catch ex As Exception
            ' The exception is not inspected, so the message gives no detail about which key or
            ' which cause.
            MsgBox("发现错误")
        End Try

        ' This sits outside the Try, so the form closes whether saving succeeded or not.
        ' FormClosing then rebuilds the buttons from whatever the file now holds.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Clears only the thirty boxes. Nothing reaches the file until the save button is pressed, so
    ''' closing by any other route afterwards leaves the stored shortcuts and the buttons unchanged.
    ''' </summary>
    Private Sub B清空_Click(sender As Object, e As EventArgs) Handles B清空.Click

        webadd1.Text = ""
        webname1.Text = ""

        webadd2.Text = ""
        webname2.Text = ""

        webadd3.Text = ""
        webname3.Text = ""

        webadd4.Text = ""
        webname4.Text = ""

        webadd5.Text = ""
        webname5.Text = ""

        webadd6.Text = ""
        webname6.Text = ""

        webadd7.Text = ""
        webname7.Text = ""

        webadd8.Text = ""
        webname8.Text = ""

        webadd9.Text = ""
        webname9.Text = ""

        webadd10.Text = ""
        webname10.Text = ""

        webadd11.Text = ""
        webname11.Text = ""

        webadd12.Text = ""
        webname12.Text = ""

        webadd13.Text = ""
        webname13.Text = ""

        webadd14.Text = ""
        webname14.Text = ""

        webadd15.Text = ""
        webname15.Text = ""
    End Sub

    ''' <summary>
    ''' All fifteen paste handlers follow this flow: take the clipboard text as the address,
    ''' download the page once as a string to find its charset, download it again as a stream
    ''' decoded with the chosen encoding, cut out the title, and put the tidied title into the name
    ''' box. Any failure along the way shows one message and leaves the name box untouched.
    ''' </summary>
    Private Sub paste1_Click(sender As Object, e As EventArgs) Handles paste1.Click
        ' This assignment happens before any network access, so the pasted address stays in the
        ' box even when the title cannot be fetched. Clipboard.GetText returns text only.
        webadd1.Text = My.Computer.Clipboard.GetText

        Dim 标题 As String
        ' Two clients are used. webClient1 makes the first download, which serves only to find the
        ' charset. mywebClient opens the second download, whose bytes are then decoded.
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd1.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            ' DownloadString decodes with the client's Encoding property, which is left at its
            ' default, so this copy is searched only for the ASCII marker charset= and is never
            ' used for the title. An address that WebClient cannot parse or reach throws here and
            ' goes to the Catch.
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            ' Index 1 is the text after the first charset= and before any second one. A page
            ' without the marker gives a one-element array, and reading index 1 throws into the
            ' Catch, so such a page gets no title. The next eight characters are kept, and fewer
            ' than eight remaining also throws. For charset="utf-8"> the eight characters are the
            ' opening quote, utf-8, the closing quote and >, which still contain utf-8.
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        ' 编码 is a String, so the Boolean from CBool is stored as its text, "True" or "False", and
        ' compared here as text. Each InStr returns a position, or zero when the text is absent;
        ' Or combines the two bitwise, and any non-zero result converts to True. InStr compares
        ' case-sensitively by default, so Utf-8, or a charset such as gb2312, takes the Else
        ' branch.
        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            ' The page is requested a second time and read as raw bytes, which are decoded as
            ' UTF-8 this time.
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            ' The title is the text between the first exact lowercase "<title>" and the next
            ' "</title>". "<title>Home</title>" gives "Home". Tags with attributes or in upper
            ' case do not match. The text is not HTML-decoded, so "A &amp; B" is kept as typed in
            ' the page. A page without such a tag ends in the catch below.
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            ' Closing the reader also closes the response stream returned by OpenRead.
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            ' Same title extraction as the UTF-8 branch, but the bytes are decoded with
            ' Encoding.Default instead of UTF-8.
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            ' Index 1 is what follows the first exact <title>; a page without that tag throws here
            ' into the Catch.
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            ' Reached on any failure inside the Try: a download error, no charset= marker, fewer
            ' than eight characters after it, or no <title> tag.
            MsgBox("无法获取该网址标题，请手动输入。")
            ' Leaving here skips the name assignment below, so the name box keeps its previous
            ' text while the address box already holds the clipboard text.
            Exit Sub
        End Try

        ' MaxLength 30 on the name box limits only typing, not text set in code. A longer page
        ' title is therefore shown and later saved in full, on one line: each run of white space,
        ' line breaks included, becomes one space.
        webname1.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Same steps as paste1_Click, applied to webadd2 and webname2. Only the boxes differ, so any
    ''' change to the fetch or the title logic must be repeated in all fifteen handlers.
    ''' </summary>
    Private Sub paste2_Click(sender As Object, e As EventArgs) Handles paste2.Click
        webadd2.Text = My.Computer.Clipboard.GetText

        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        ' nurl is the clipboard text exactly as pasted. No scheme is added and no trimming is done
        ' before the download.
        nurl = webadd2.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        ' The branch choice affects only the decoding of the second download; the title search is
        ' the same in both branches.
        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname2.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 3 version. The clipboard text replaces whatever webadd3 held, even if the fetch then
    ''' fails.
    ''' </summary>
    Private Sub paste3_Click(sender As Object, e As EventArgs) Handles paste3.Click
        webadd3.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd3.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            ' Split compares case-sensitively by default, so a page that writes CHARSET= in
            ' capitals has no match and ends in the Catch.
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname3.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 4 version of the same paste-and-fetch flow.
    ''' </summary>
    Private Sub paste4_Click(sender As Object, e As EventArgs) Handles paste4.Click
        webadd4.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd4.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            ' The download blocks the UI thread, so the form neither repaints nor responds until
            ' both downloads finish or fail.
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname4.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 5 version; the result goes to webname5, and the address stays in webadd5.
    ''' </summary>
    Private Sub paste5_Click(sender As Object, e As EventArgs) Handles paste5.Click
        webadd5.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd5.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        ' "True" is the only string that selects UTF-8; a CBool result of False becomes "False"
        ' and takes the default-encoding branch.
        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname5.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 6 version of the paste flow.
    ''' </summary>
    Private Sub paste6_Click(sender As Object, e As EventArgs) Handles paste6.Click
        webadd6.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd6.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            ' The title ends at the first </title> after the opening tag. If the page has no
            ' closing tag, Split returns the whole remainder as t(0), so the rest of the page
            ' becomes the title after whitespace is collapsed.
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname6.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 7 version of the paste flow.
    ''' </summary>
    Private Sub paste7_Click(sender As Object, e As EventArgs) Handles paste7.Click
        webadd7.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd7.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        ' \s+ matches spaces, tabs and line breaks alike. "  Home\r\n  Page " becomes " Home Page
        ' " and then "Home Page" after Trim.
        webname7.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 8 version of the paste flow.
    ''' </summary>
    Private Sub paste8_Click(sender As Object, e As EventArgs) Handles paste8.Click
        webadd8.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd8.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname8.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 9 version of the paste flow.
    ''' </summary>
    Private Sub paste9_Click(sender As Object, e As EventArgs) Handles paste9.Click
        webadd9.Text = My.Computer.Clipboard.GetText

        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd9.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            ' t(1) stops at the next <title> if the page has one, so only text between the first
            ' opening tag and whatever follows it can become the title.
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname9.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 10 version of the paste flow.
    ''' </summary>
    Private Sub paste10_Click(sender As Object, e As EventArgs) Handles paste10.Click
        webadd10.Text = My.Computer.Clipboard.GetText

        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd10.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname10.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 11 version of the paste flow.
    ''' </summary>
    Private Sub paste11_Click(sender As Object, e As EventArgs) Handles paste11.Click
        webadd11.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd11.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname11.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 12 version of the paste flow.
    ''' </summary>
    Private Sub paste12_Click(sender As Object, e As EventArgs) Handles paste12.Click
        webadd12.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd12.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname12.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 13 version of the paste flow.
    ''' </summary>
    Private Sub paste13_Click(sender As Object, e As EventArgs) Handles paste13.Click
        webadd13.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd13.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname13.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 14 version of the paste flow.
    ''' </summary>
    Private Sub paste14_Click(sender As Object, e As EventArgs) Handles paste14.Click
        webadd14.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd14.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        webname14.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Slot 15 version, the last paste handler; its title lands in webname15.
    ''' </summary>
    Private Sub paste15_Click(sender As Object, e As EventArgs) Handles paste15.Click
        webadd15.Text = My.Computer.Clipboard.GetText


        Dim 标题 As String
        Dim mywebClient As WebClient
        Dim webClient1 As WebClient
        Dim nurl As String
        Dim 编码 As String
        nurl = webadd15.Text
        mywebClient = New WebClient()
        webClient1 = New WebClient()   '实例化对象，这里可以不用加载路径
        Try
            Dim 编码测试 As String
            Dim data As String
            data = webClient1.DownloadString(nurl)   '加载网页
            Dim code1 As String()
            code1 = Split(data, "charset=")
            编码测试 = code1(1).Substring(0, 8) '获取charset标记

            编码 = CBool(InStr(编码测试, "utf-8") Or InStr(编码测试, "UTF-8"))

        If 编码 = "True" Then
            Dim specifiedEncodingReader As StreamReader
            Dim buffer As String
            Dim 测试 As String
            specifiedEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.UTF8)   '按指定编码获取
            buffer = specifiedEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t() As String
            t = Split(buffer, "<title>")
            测试 = t(1)
            t = Split(测试, "</title>")
            标题 = t(0)
            specifiedEncodingReader.Close()
        Else
            Dim defaultEncodingReader As StreamReader
            Dim buffer1 As String
            Dim 测试1 As String
            defaultEncodingReader = New StreamReader(mywebClient.OpenRead(nurl), System.Text.Encoding.Default)   '按默认的编码获取
            buffer1 = defaultEncodingReader.ReadToEnd
            '页面标题获取函数如下
            Dim t1() As String
            t1 = Split(buffer1, "<title>")
            测试1 = t1(1)
            t1 = Split(测试1, "</title>")
            标题 = t1(0)
            defaultEncodingReader.Close()
        End If
        Catch
            MsgBox("无法获取该网址标题，请手动输入。")
            Exit Sub
        End Try

        ' Nothing is written to the file here; the fetched title is stored only when the save
        ' button or Enter saves the form.
        webname15.Text = Regex.Replace(标题, "\s+", " ").Trim()
    End Sub

    ''' <summary>
    ''' Despite its name, this one handler serves the KeyDown event of all thirty boxes, names and
    ''' addresses alike, so Enter behaves the same everywhere on the form.
    ''' </summary>
    Private Sub webname1_KeyDown(sender As Object, e As KeyEventArgs) Handles webadd1.KeyDown, webadd10.KeyDown, webadd11.KeyDown, webadd12.KeyDown, webadd13.KeyDown, webadd14.KeyDown, webadd15.KeyDown, webadd2.KeyDown, webadd3.KeyDown, webadd4.KeyDown, webadd5.KeyDown, webadd6.KeyDown, webadd7.KeyDown, webadd8.KeyDown, webadd9.KeyDown, webname1.KeyDown, webname10.KeyDown, webname11.KeyDown, webname12.KeyDown, webname13.KeyDown, webname14.KeyDown, webname15.KeyDown, webname2.KeyDown, webname3.KeyDown, webname4.KeyDown, webname5.KeyDown, webname6.KeyDown, webname7.KeyDown, webname8.KeyDown, webname9.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Calls the save handler directly, which writes all fifteen slots, not just the
            ' focused one, and then closes the form.
            B保存_Click(sender, e)
        End If
    End Sub
End Class
