' Lists the keyboards that WMI reports and opens separate keyboard, mouse and touch test forms. On
' load the form reads the current time from a web server's Date header and compares it with a
' built-in expiry moment. At or past that moment it disposes itself and the splash screen;
' otherwise it shows the expiry and writes both tick counts to two files. It then fills a device
' list from Win32_Keyboard, and choosing an entry queries WMI again and lists that keyboard's
' details, turning its layout code into a language name through getLayout.
Imports System.Management
Imports Microsoft.Win32
Imports System.Net
Imports System.Globalization

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Blocks the UI thread for two seconds before any check runs, so the form does not respond
        ' during that time.
        System.Threading.Thread.Sleep(2000)
        Dim  expiration_date as Date = #2/14/2020 14:20:31#
        ' When the request fails or the status is not OK, this value is DateTime.MinValue, which
        ' compares as earlier than the expiry.
        Dim utc As Date = GetDateTime()
        Dim r As System.Management.ManagementObjectCollection
        Dim wmi As System.Management.ManagementObjectSearcher
        Dim q As ManagementBaseObject
        'check for date
        If utc >= expiration_date Then
            ' Once the fetched time reaches or passes the expiry, both this form and the splash
            ' screen default instance are disposed.
            Me.Dispose()
            SplashScreen1.Dispose()
        Else
            ' vbSystemModal keeps the box above other windows until it is dismissed; the date is
            ' formatted with the current culture by string concatenation.
            MsgBox("Expiry date: " & expiration_date, vbSystemModal)

            ' A jagged array whose declared upper bound of 1 gives two slots, one byte array for
            ' each file written below.
            Dim bFiles(1)() As Byte
            ' Ticks is a Long, so each GetBytes call yields eight bytes in the machine's byte
            ' order; BitConverter.ToInt64 and New Date(ticks) turn them back into a date.
            bFiles(0) = BitConverter.GetBytes(expiration_date.Ticks)
            bFiles(1) = BitConverter.GetBytes(utc.ticks)
            ' Relative paths resolve against the process's current directory, and WriteAllBytes
            ' replaces any existing file, so each run overwrites both files.
            IO.File.WriteAllBytes("msgFile.bin", bFiles(0))
            IO.File.WriteAllBytes("pageFileL.pg", bFiles(1))

        End If
        KeyboardDetailLV.Clear()
        ' Win32_Keyboard returns one instance for each keyboard device that WMI knows about.
        wmi = New System.Management.ManagementObjectSearcher("root\cimv2", "Select * from Win32_Keyboard")
        r = wmi.Get
        For Each q In r
            ' SystemName is the same for every instance on one machine, so overwriting it on each
            ' pass leaves the same name.
            SysName.Text = q("SystemName")
            selDevice.Items.Add(q("Description"))
                ' Selecting item 0 on every pass keeps the first keyboard as the current choice,
                ' and its text is what the details handler matches against.
                selDevice.Text = selDevice.Items(0).ToString

        Next
        ' Releases the WMI objects; the details handler creates its own searcher rather than
        ' reusing these.
        r.Dispose()
        wmi.Dispose()

    End Sub
    ''' <summary>
    ''' Shared, so it needs no form instance; it returns the server's Date header as a parsed time,
    ''' or DateTime.MinValue when none could be read.
    ''' </summary>
    Shared Function GetDateTime() As Date

        Dim dateTime As DateTime = DateTime.MinValue
        Try
            ' Only the Date response header is used; the response body is not read.
            Dim request As HttpWebRequest = HttpWebRequest.Create("http://www.microsoft.com")
            request.Method = "GET"
            request.Accept = "text/html, application/xhtml+xml, */*"
            request.UserAgent = "Mozilla/5.0 (compatible; MSIE 10.0; Windows NT 6.1; Trident/6.0)"
            request.ContentType = "application/x-www-form-urlencoded"
            ' NoCacheNoStore forces a fresh request, so the Date header reflects the current time
            ' and not a cached response.
            request.CachePolicy = New System.Net.Cache.RequestCachePolicy(System.Net.Cache.RequestCacheLevel.NoCacheNoStore)
            ' Error status codes such as 404 make GetResponse throw a WebException, which lands in
            ' the Catch below.
            Dim response As HttpWebResponse = request.GetResponse()
            If response.StatusCode = HttpStatusCode.OK Then
                ' HTTP dates use a fixed English pattern, hence the invariant culture.
                ' AssumeUniversal treats the GMT value as UTC, and the result comes back converted
                ' to local time, matching the local expiry literal it is compared with.
                dateTime = DateTime.ParseExact(response.Headers("date"), "ddd, dd MMM yyyy HH:mm:ss 'GMT'", CultureInfo.InvariantCulture.DateTimeFormat,
                                               DateTimeStyles.AssumeUniversal)
            End If
        Catch ex As Exception
            ' Shows the error and disposes the default Form1 instance; execution then reaches the
            ' Return with MinValue still set.
            MsgBox(ex.Message, vbSystemModal)
            Form1.Dispose()
        End Try
        Return dateTime
    End Function

    ''' <summary>
    ''' Maps a Windows keyboard layout identifier, given as hex text, to a language name; codes not
    ''' listed give "Default".
    ''' </summary>
    Public Function getLayout(ByRef id As String)
        Dim res As String = ""
        ' Normalizes the hex text so leading zeros do not matter: "00000409" becomes &H409 = 1033,
        ' and ToString("X2") gives "409", which a case below matches. Because id is ByRef, the
        ' caller's variable is rewritten too. Text that is not valid hex makes CInt throw.
        id = CInt("&H" & id).ToString("X2")
        ' The low bits hold the primary language and the higher bits the region, so one language
        ' spans several cases, such as 409, 809 and C09 for English variants.
        Select Case id

            Case "436"
                res = "Afrikaans"
            Case "41C"
                res = " Albanian"
            Case "401"
                res = "Arabic_Saudi_Arabia"
            Case "801"
                res = "Arabic_Iraq"
            Case "C01"
                res = "Arabic_Egypt"
            Case "1001"
                res = "Arabic_Libya"
            Case "1401"
                res = "Arabic_Algeria "
            Case "1801"
                res = "Arabic_Morocco "
            Case "1C01"
                res = "Arabic_Tunisia  "
            Case "2001"
                res = "Arabic_Oman"
            Case "2401"
                res = "Arabic_Yemen"
            Case "2801"
                res = "Arabic_Syria"
            Case "2C01"
                res = "Arabic_Jordan"
            Case "3001"
                res = "Arabic_Lebanon"
            Case "3401"
                res = "Arabic_Kuwait"
            Case "3801"
                res = "Arabic_UAE"
            Case "3C01"
                res = "Arabic_Bahrain"
            Case "4001"
                res = "Arabic_Qatar"

            Case "42B"
                res = "Armenian"
            Case "42C"
                res = "Azeri_Latin"
            Case "82C"
                res = "Azeri_Cyrillic"
            Case "42D"
                res = "Basque"
            Case "423"
                res = "Belarusian"
            Case "402"
                res = "Bulgarian"
            Case "403"
                res = "Catalan"
            Case "404"
                res = "chinese_Taiwan"
            Case "804"
                res = "Chinese_PRC"
            Case "C04"
                res = "chinese_Hong_Kong"
            Case "1004"
                res = "Chinese_Singapore"
            Case "1404"
                res = "chinese_Macau"
            Case "41A"
                res = "Croatian"
            Case "405"
                res = "czech"
            Case "406"
                res = "Danish"
            Case "413"
                res = "Dutch_Standard"
            Case "813"
                res = "Dutch_Belgian"
            Case "409"
                res = "English_United_States"
            Case "809"
                res = "English_United_Kingdom"
            Case "C09"
                res = "English_Australian"
            Case "1009"
                res = "English_Canadian"
            Case "1409"
                res = "English_New_Zealand"
            Case "1809"
                res = "English_Irish"
            Case "1C09"
                res = "English_South_Africa"

            Case "2009"
                res = "English_Jamaica"
            Case "2409"
                res = "English_Caribbean"
            Case "2809"
                res = "English_Belize"
            Case "2C09"
                res = "English_Trinidad"
            Case "3009"
                res = "English_Zimbabwe"
            Case "3409"
                res = "English_Philippines"
            Case "425"
                res = "Estonian"
            Case "438"
                res = "Faeroese"
            Case "429"
                res = "Farsi"
            Case "40B"
                res = "Finnish"
            Case "40C"
                res = "French_Standard"
            Case "80C"
                res = "French_Belgian"
            Case "C0C"
                res = "French_Canadian"
            Case "100C"
                res = "French_Swiss"
            Case "140C"
                res = "French_Luxembourg"
            Case "180C"
                res = "French_Monaco"
            Case "437"
                res = "Georgian"
            Case "407"
                res = "German_Standard"
            Case "807"
                res = "German_Swiss"
            Case "C07"
                res = "German_Austrian"
            Case "1007"
                res = "German_Luxembourg"
            Case "1407"
                res = "German_Liechtenstein"
            Case "408"
                res = "Greek"
            Case "40D"
                res = "Hebrew"
            Case "439"
                res = "Hindi"
            Case "40E"
                res = "Hungarian"
            Case "40F"
                res = "Icelandic"
            Case "421"
                res = "Indonesian"
            Case "410"
                res = "Italian_Standard"
            Case "810"
                res = "Italian_Swiss"
            Case "411"
                res = "Japanese"
            Case "43F"
                res = "Kazakh"
            Case "457"
                res = "Konkani"
            Case "412"
                res = "Korean"
            Case "426"
                res = "Latvian"
            Case "427"
                res = "Lithuanian"

            Case "42F"
                res = "FYRO Macedonian"
            Case "43E"
                res = "Malay_Malaysia"
            Case "83E"
                res = "Malay_Brunei_Darussalam"
            Case "44E"
                res = "Marathi"
            Case "414"
                res = "Norwegian_Bokmal"
            Case "814"
                res = "Norwegian_Nynorsk"
            Case "415"
                res = "Polish"
            Case "416"
                res = "Portuguese_Brazilian"
            Case "816"
                res = "Portuguese_Standard"
            Case "418"
                res = "Romanian"
            Case "419"
                res = "Russian"
            Case "44F"
                res = "Sanskrit"
            Case "81A"
                res = "Serbian_Latin"
            Case "C1A"
                res = "Serbian_Cyrillic"
            Case "41B"
                res = "Slovak"
            Case "424"
                res = "Slovenian"
            Case "40A"
                res = "Spanish_Traditional_Sort"
            Case "80A"
                res = "Spanish_Mexican"
            Case "C0A"
                res = "Spanish_Modern_Sort"
            Case "100A"
                res = "Spanish_Guatemala"
            Case "140A"
                res = "Spanish_Costa_Rica"
            Case "180A"
                res = "Spanish_Panama"
            Case "1C0A"
                res = "Spanish_Dominican_Republic"
            Case "200A"
                res = "Spanish_Venezuela"
            Case "240A"
                res = "Spanish_Colombia"
            Case "280A"
                res = "Spanish_Peru"
            Case "2C0A"
                res = "Spanish_Argentina"
            Case "300A"
                res = "Spanish_Ecuador"
            Case "340A"
                res = "Spanish_Chile"
            Case "380A"
                res = "Spanish_Uruguay"
            Case "3C0A"
                res = "Spanish_Paraguay"
            Case "400A"
                res = "Spanish_Bolivia"
            Case "440A"
                res = "Spanish_El_Salvador"
            Case "480A"
                res = "Spanish_Honduras"
            Case "4C0A"
                res = "Spanish_Nicaragua"
            Case "500A"
                res = "Spanish_Puerto_Rico"
            Case "441"
                res = "Swahili"
            Case "41D"
                res = "Swedish"

            Case "81D"
                res = "Swedish_Finland"
            Case "449"
                res = "Tamil"
            Case "444"
                res = "Tatar"
            Case "41E"
                res = "Thai"
            Case "41F"
                res = "Turkish"
            Case "422"
                res = "Ukrainian"
            Case "420"
                res = "Urdu"
            Case "443"
                res = "Uzbek_Latin"
            Case "843"
                res = "Uzbek_Cyrillic"
            Case "42A"
                res = "Vietnamese"
            ' Any code without a case here falls to Default instead of raising an error.
            Case Else
                res = "Default"
        End Select
        Return res
    End Function
    ''' <summary>
    ''' Queries WMI again instead of caching the first pass, then writes six rows for the keyboard
    ''' whose description matches the chosen text.
    ''' </summary>
    Private Sub selDevice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles selDevice.SelectedIndexChanged
        Dim r As System.Management.ManagementObjectCollection
        Dim wmi As System.Management.ManagementObjectSearcher
        Dim q As ManagementBaseObject
        ' Clearing first lets the fixed row indexes below start at 0.
        KeyboardDetailLV.Clear()
        wmi = New System.Management.ManagementObjectSearcher("root\cimv2", "Select * from Win32_Keyboard")
     r = wmi.Get
        For Each q In r

            ' Matching is by description, so if two keyboards share one, both match; the second
            ' appends six more rows, and the color lines recolor rows 0 to 5 again.
            If selDevice.Text = q("Description") Then

                KeyboardDetailLV.Items.Add("Device Type:  " & q("Description"))
                ' Colors are set by fixed index, which works because the list was just cleared and
                ' rows are added in this order.
                KeyboardDetailLV.Items(0).ForeColor = Color.DarkBlue
                ' Layout holds the hex layout identifier that getLayout turns into a name.
                KeyboardDetailLV.Items.Add("Language layout: " & getLayout(q("Layout")))
                KeyboardDetailLV.Items(1).ForeColor = Color.Blue

                KeyboardDetailLV.Items.Add("KeyBoard Keys: " & q("Name"))
                KeyboardDetailLV.Items(2).ForeColor = Color.DimGray
                KeyboardDetailLV.Items.Add("Number Of Funtion Keys: " & q("NumberOfFunctionKeys"))
                KeyboardDetailLV.Items(3).ForeColor = Color.DarkBlue
                KeyboardDetailLV.Items.Add("PNP Device Id: " & q("PNPDeviceID"))
                KeyboardDetailLV.Items(4).ForeColor = Color.DarkOrange
                KeyboardDetailLV.Items.Add("Keyboard controller install status: " & q("Status"))
                KeyboardDetailLV.Items(5).ForeColor = Color.DarkBlue

            End If

        Next
        r.Dispose()
        wmi.Dispose()
    End Sub

    ''' <summary>
    ''' Hides this form instead of closing it, so this instance and its state stay alive while the
    ''' keyboard test form is open.
    ''' </summary>
    Private Sub KeyboardTestButton_Click(sender As Object, e As EventArgs) Handles KeyboardTestButton.Click
        KBD_Default.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Same pattern as the keyboard button: shows the mouse test form and hides this one.
    ''' </summary>
    Private Sub MouseTestButton_Click(sender As Object, e As EventArgs) Handles MouseTestButton.Click
        Mouse_Default.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Same pattern again for the touch test form.
    ''' </summary>
    Private Sub TouchTestButton_Click(sender As Object, e As EventArgs) Handles TouchTestButton.Click
        Touch_default.Show()
        Me.Hide()
    End Sub

    Private Sub Form1_GotFocus(sender As Object, e As EventArgs) Handles MyBase.GotFocus

    End Sub
End Class
