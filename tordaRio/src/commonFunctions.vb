' Shared helpers for a Windows Forms program: reading column heading and width pairs from an XML
' file, looking up user fields through myDBClass, converting and formatting date strings, sending
' SMTP mail, selecting combo box items that hold keyValuePair objects, ASCII and Base64
' conversion, copying files, and checking email and passport formats. The only shared state is
' cDateFormat, set through SetDateFormat and read by getFormattedDate and getFormattedTime.
' Otherwise each method stands alone. Several results are "*"-joined strings: readXMLfile builds
' them, and the database rows are split on "*" to get their fields.
Imports System.Xml
Imports System.Net.Mail
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Public Class commonFunctions
    ''' <summary>
    ''' Recognised values are "short", "long" and "indian"; any other value makes getFormattedDate
    ''' and getFormattedTime return an empty string.
    ''' </summary>
    Private cDateFormat As String = "indian"
    Public Property SetDateFormat() As String
        Get
            Return cDateFormat
        End Get
        Set(ByVal Value As String)
            cDateFormat = Value
        End Set
    End Property
    Public Function readXMLfile(ByVal inptStr As String) As String()

        Dim i As Integer
        ' Upper bound 50 gives 51 slots; slots after the last pair read stay Nothing.
        Dim strArr() As String = New String(50) {}
        ' The path is relative, so the file is looked up in the process's current working
        ' directory.
        Dim xmlFile As New XmlTextReader("header.xml")
        ' With no resolver, external DTDs and entities are not fetched while reading.
        xmlFile.XmlResolver = Nothing
        xmlFile.WhitespaceHandling = WhitespaceHandling.None
        ' The two reads put the reader on the second node, which is where the category scan
        ' starts.
        xmlFile.Read()
        xmlFile.Read()
        i = 0

        ' If no Name element has the wanted category, this loop ends at EOF, the following loop
        ' never runs, and every slot comes back Nothing.
        Do Until xmlFile.EOF
            If xmlFile.Name = "Name" Then
                Dim category As Object = xmlFile.GetAttribute("category")
                If category = inptStr Then
                    Exit Do
                End If
            End If
            xmlFile.Read()
        Loop

        While (Not xmlFile.EOF)

            xmlFile.Read()

            ' IsStartElement skips to the next content node, so an end tag (the close of the
            ' matched Name) stops the scan; each child before it must hold a heading element
            ' followed by a width element.
            If xmlFile.IsStartElement() Then
                xmlFile.Read()
                Dim cHeading As Object = xmlFile.ReadElementString("heading")
                Dim cWidth As Object = xmlFile.ReadElementString("width")

                ' A heading "Qty" with width "40" is stored as "Qty*40".
                strArr(i) = cHeading & "*" & cWidth

                i += 1
            Else
                Exit While
            End If


        End While

        xmlFile.Close()

        Return strArr


    End Function
    Public Function getFullName(ByVal uid As String) As String
        Dim dbo As New myDBClass("users")
        ' Single quotes in uid are doubled, so the value stays inside the quoted SQL literal.
        Dim SQLStr As String = "SELECT FName,LName FROM users where userid='" & Replace(uid, "'", "''") & "'"
        Dim myArr() As String = dbo.runQuery(SQLStr)

        Dim tStr As String
        tStr = myArr(0)
        Dim splitStr() As String
        ' The first returned row is split on "*", and its first two fields are taken as first and
        ' last name.
        splitStr = tStr.Split("*"c)

        Dim fulNameStr As String
        fulNameStr = splitStr(0) & " " & splitStr(1)
        dbo.close()
        Return fulNameStr

    End Function
    Public Function getUserType(ByVal uid As String) As String
        Dim dbo As New myDBClass("users")
        Dim SQLStr As String = "SELECT uType FROM users where userid='" & Replace(uid, "'", "''") & "'"
        Dim myArr() As String = dbo.runQuery(SQLStr)
        ' The connection is closed right away because the row is already in myArr.
        dbo.close()

        Dim tStr As String
        tStr = myArr(0)

        Dim splitStr() As String
        splitStr = tStr.Split("*"c)
        Return splitStr(0)

    End Function
    Public Function formatDate(ByVal inptStrDate As String) As String
        ' The first two "/" fields are swapped, so day/month/year becomes month/day/year, and the
        ' result is parsed with the current culture.
        Dim dateParts As String() = Split(inptStrDate, "/")
        Dim tDate As String = ""
        Dim myArr(4) As String
        myArr(0) = dateParts(1)
        myArr(1) = "/"
        myArr(2) = dateParts(0)
        myArr(3) = "/"
        myArr(4) = dateParts(2)
        tDate = String.Concat(myArr)
        Dim dDate As Date = Date.Parse(tDate).ToLongDateString()
        ' The output is the weekday name, the month name and a two-digit day, with no year.
        Return Format(dDate, "dddd, MMMM dd")

    End Function
    Public Function stringToDate(ByVal inptStrDate As String) As DateTime
        Return Date.Parse(inptStrDate)
    End Function
    Public Function formatDate(ByVal inptStrDate As String, ByVal inptDateType As String) As String
        'if inptDateType='indian' than converts dd/mm/yyyy to local mm/dd/yyyy
        Dim dateParts As String() = Split(inptStrDate, "/")
        Dim tDate As String = ""
        ' Only "indian" and "american" are handled; any other type leaves tDate empty, and
        ' Date.Parse then throws FormatException.
        If inptDateType = "indian" Then
            Dim myArr(4) As String
            myArr(0) = dateParts(1)
            myArr(1) = "/"
            myArr(2) = dateParts(0)
            myArr(3) = "/"
            myArr(4) = dateParts(2)
            tDate = String.Concat(myArr)

        End If
        If inptDateType = "american" Then
            tDate = inptStrDate
        End If
        Dim dDate As Date = Date.Parse(tDate).ToLongDateString()
        Return Format(dDate, "dddd, MMMM dd")
    End Function
    Public Function formatDate(ByVal inptStrDate As String, ByVal inptDateType As String, ByVal inptFormat As String) As String
        'If inptDateType='american' than converts mm/dd/yyyy to local dd/mm/yyyy 
        'if inptDateType='indian' than converts dd/mm/yyyy to local mm/dd/yyyy
        Dim tDate As String = ""
        Dim dateParts As String() = Split(inptStrDate, "/")
        Dim sysDateFormat As String
        sysDateFormat = Me.getSystemDateFormat()
        ' Fields are swapped only when the input order differs from the machine's order, as
        ' reported by getSystemDateFormat; matching orders pass through unchanged.
        If inptDateType = "indian" Then
            If sysDateFormat = "american" Then
                Dim myArr(4) As String
                myArr(0) = dateParts(1)
                myArr(1) = "/"
                myArr(2) = dateParts(0)
                myArr(3) = "/"
                myArr(4) = dateParts(2)
                tDate = String.Concat(myArr)
            Else
                tDate = inptStrDate
            End If

        End If
        If inptDateType = "american" Then
            If sysDateFormat = "indian" Then
                Dim myArr(4) As String
                myArr(0) = dateParts(1)
                myArr(1) = "/"
                myArr(2) = dateParts(0)
                myArr(3) = "/"
                myArr(4) = dateParts(2)
                tDate = String.Concat(myArr)
            Else
                tDate = inptStrDate
            End If
        End If

        Dim dDate As Date = Date.Parse(tDate).ToLongDateString()
        Return Format(dDate, inptFormat)
    End Function
    Private Function getSystemDateFormat() As String

        Dim systemDateFormat As String
        ' A pattern with the month before the day, such as "MM/dd/yyyy" or "M/d/yyyy", counts as
        ' "american". Every other short date pattern is treated as "indian".
        systemDateFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern.ToString()
        Dim dateFormat As String = "indian"
        ' For "yyyy-MM-dd", "M" is at index 5 and "d" at 8, so the result is "american".
        If systemDateFormat.IndexOf("M") < systemDateFormat.IndexOf("d") Then
            dateFormat = "american"
        End If
        If systemDateFormat = "dd/MM/yyyy" Then
            dateFormat = "indian"
        End If
        Return dateFormat
    End Function
    Public Function getFormattedShortDate(ByVal inptDate As Date) As String
        Dim tDateStr As String = ""


        ' Uses the current culture's short date pattern, independent of cDateFormat.
        tDateStr = inptDate.ToShortDateString()

        Return tDateStr


    End Function
    Public Function getFormattedDate(ByVal inptDate As Date) As String

        Dim tDateStr As String = ""
        If cDateFormat = "short" Then
            tDateStr = inptDate.ToShortDateString() & " " & inptDate.ToShortTimeString()
        End If
        If cDateFormat = "long" Then
            tDateStr = inptDate.ToLongDateString()
        End If
        If cDateFormat = "indian" Then
            ' Parts are not zero-padded, so the fifth of March gives "5/3/" followed by the year
            ' and the short time.
            tDateStr = inptDate.Day & "/" & inptDate.Month & "/" & inptDate.Year & " " & inptDate.ToShortTimeString()
        End If
        Return tDateStr


    End Function
    Public Function getFormattedTime(ByVal inptDate As Date) As String

        Dim tTimeStr As String = ""
        If cDateFormat = "short" Then
            tTimeStr = inptDate.ToShortTimeString()
        End If
        If cDateFormat = "long" Then
            tTimeStr = inptDate.ToLongTimeString()
        End If
        If cDateFormat = "indian" Then
            ' The "indian" setting gives the same output as "short".
            tTimeStr = inptDate.ToShortTimeString()
        End If
        Return tTimeStr


    End Function
    Public Function getIDFromString(ByVal inptString As String) As String
        Dim sArr() As String
        ' Returns the text before the first "|"; if there is no "|", the whole string is returned.
        sArr = Split(inptString, "|")
        Return sArr(0)

    End Function
    Public Sub sendEmail(ByVal inptToAddress As String, ByVal inptFromAddress As String, ByVal inptSubject As String, _
    ByVal inptMsg As String)
        ' MailAddress is built outside the Try, so malformed addresses also throw to the caller.
        Dim msg As New MailMessage(New MailAddress(inptFromAddress), New MailAddress(inptToAddress))
        Try
            msg.Subject = inptSubject
            msg.Body = inptMsg
            msg.Priority = System.Net.Mail.MailPriority.High
            msg.IsBodyHtml = True
            Dim client As SmtpClient = New SmtpClient
            client.Host = "smtp.mailhost.example"
            ' Explicit network credentials are used instead of those of the signed-in user.
            client.UseDefaultCredentials = False
            client.Credentials = New System.Net.NetworkCredential("admin@mailhost.example", "YOUR_SMTP_PASSWORD")
            client.Port = 25
            client.Send(msg)
        Catch ex As Exception
            ' The caller learns that the mail was not sent.
            Throw
        End Try


    End Sub
    Public Sub sendEmail(ByVal inptToAddress() As String, ByVal inptFromAddress As String, ByVal inptSubject As String, _
    ByVal inptMsg As String)

        Dim msg As New MailMessage()
        msg.From = New MailAddress(inptFromAddress)
        ' An empty or Nothing entry ends the list, so a padded array can be passed in; addresses
        ' after the first gap are ignored.
        For Each addr As String In inptToAddress
            If addr = vbNullString Then
                Exit For
            End If
            msg.To.Add(addr)

        Next

        ' Unlike the single-recipient overload, this one does not set High priority.
        msg.Subject = inptSubject
        msg.Body = inptMsg
        msg.IsBodyHtml = True
        Try
            Dim client As SmtpClient = New SmtpClient
            client.Host = "smtp.mailhost.example"
            client.UseDefaultCredentials = False
            client.Credentials = New System.Net.NetworkCredential("admin@mailhost.example", "YOUR_SMTP_PASSWORD")
            client.Port = 25
            client.Send(msg)
        Catch ex As Exception
            ' The caller learns that the mail was not sent.
            Throw
        End Try

    End Sub
    Public Sub logWrite(ByVal msg As String)
    End Sub
    Public Function confirmMsg(ByVal inptMsg As String) As Boolean
        ' Shows a modal Yes/No box and returns True only for Yes.
        Dim tMsgResult As MsgBoxResult = MsgBox(inptMsg, MsgBoxStyle.YesNo, "Confirm Dialog")
        If tMsgResult = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If


    End Function
    Public Function GetCheckedValue(ByVal tmpBooleanValue As Boolean) As Integer
        If tmpBooleanValue = True Then
            Return 1
        Else
            Return 0
        End If
    End Function
    Public Function GetIntegerToBool(ByVal tmpIntegerValue As Integer) As Boolean
        ' Only 1 maps to True; 0, 2 and -1 all give False.
        If tmpIntegerValue = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub selectComboItemForID(ByRef tmpControl As ComboBox, ByVal inptID As String)
        ' FindString matches the first item whose displayed text starts with inptID, ignoring
        ' case; no match returns -1, which clears the selection.
        tmpControl.SelectedIndex = tmpControl.FindString(inptID)

    End Sub
    Public Function getIDOfSelectedItem(ByRef tmpControl As ComboBox) As Integer
        ' Every item must be a keyValuePair, and an item must be selected; with SelectedIndex -1,
        ' Items(-1) throws.
        Dim tmpItemKeyValue As keyValuePair = CType(tmpControl.Items(tmpControl.SelectedIndex), keyValuePair)

        Return tmpItemKeyValue.getKey
    End Function
    Public Function getValueOfSelectedItem(ByRef tmpControl As ComboBox) As Integer
        Dim tmpItemKeyValue As keyValuePair = CType(tmpControl.Items(tmpControl.SelectedIndex), keyValuePair)

        ' Reads the item's displayed text and converts it, so that text must be an integer.
        Return CInt(tmpItemKeyValue.ToString)
    End Function

    Public Function selectComboItemForValue(ByRef tmpControl As ComboBox, ByVal inptValue As String) As Integer
        Dim count As Integer = 0
        For Each item As Object In tmpControl.Items


            Dim tmpItemKeyValue As keyValuePair = CType(tmpControl.Items(count), keyValuePair)

            ' inptValue is converted to Double, so non-numeric text throws; the first item with an
            ' equal key is selected, and with no match the selection is left unchanged.
            If tmpItemKeyValue.getKey = CType(inptValue, Double) Then
                tmpControl.SelectedIndex = count
                Exit For
            End If
            count += 1
        Next


    End Function

    Public Function encrypt64(ByVal inptPlainString As String) As String
        Dim enc64(inptPlainString.Length) As Byte
        ' GetBytes returns a new array that replaces the presized one; characters outside ASCII
        ' become "?" before the Base64 encoding.
        enc64 = System.Text.ASCIIEncoding.ASCII.GetBytes(inptPlainString)
        Dim encStr As String = Convert.ToBase64String(enc64)
        Return encStr
    End Function
    Public Function decrypt64(ByVal base64String As String) As String
        ' Reverses encrypt64; invalid Base64 throws FormatException, and bytes above 127 decode to
        ' "?".
        Dim decb64() As Byte = Convert.FromBase64String(base64String)
        Dim plainStr As String = System.Text.ASCIIEncoding.ASCII.GetString(decb64)
        Return plainStr
    End Function
    Public Function strToByteArray(ByVal str As String) As Byte()
        Return New System.Text.ASCIIEncoding().GetBytes(str)
    End Function
    Public Function byteArrayToString(ByVal tmpByte As Byte()) As String
        Return New System.Text.ASCIIEncoding().GetString(tmpByte)
    End Function
    Public Sub copyFile(ByVal FileToCopy As String, ByVal targetFolder As String)

        ' targetFolder is joined by plain concatenation, so it needs a trailing separator: "out"
        ' with "a.txt" gives "outa.txt".
        Dim targetFile As String = targetFolder + Path.GetFileName(FileToCopy)

        If Not Directory.Exists(targetFolder) Then
            Directory.CreateDirectory(targetFolder)
        End If

        ' A missing source is skipped silently, and an existing target is never overwritten; the
        ' folder is still created either way.
        If File.Exists(FileToCopy) AndAlso Not File.Exists(targetFile) Then
            File.Copy(FileToCopy, targetFile)
        End If

    End Sub
    Public Function IsValidEmail(ByVal inptEmail As String) As Boolean
        ' Blank or whitespace-only input counts as valid, so the field is optional.
        If inptEmail.Trim <> "" Then
            Dim emailOK As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(Trim(inptEmail), "^([0-9a-zA-Z]([-.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,3})$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If emailOK.Success Then
                Return True
            Else
                Return False
            End If
        Else
            Return True
        End If
    End Function
    Public Function IsValidPassportNo(ByVal inptPPNo As String) As Boolean
        If inptPPNo.Trim <> "" Then
            ' Accepts an optional single letter followed by "-", "|" or a space, then exactly
            ' seven digits: "A-1234567" and "1234567" both pass.
            Dim PPno As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(Trim(inptPPNo), "^([a-zA-Z]{1}[-| ])?\d{7}$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If PPno.Success Then
                Return True
            Else
                Return False
            End If
        Else
            Return True
        End If
    End Function

End Class
