' Keeps two team lists of tanks on the Calc form, along with labels that show the sum of their
' levels. It can turn the lists into CSV, BBCode or XML text, or read them back from XML. Every
' routine that changes a list ends by calling GetSum, which keeps the sum and count labels
' current. GetBBCode and makeXML read those labels instead of adding the levels again. The rbTeam1
' radio button decides which list AddTank, DelTank and a partial ClearTanks act on. LoadXML reads
' the same element and attribute names that makeXML writes, while CheckUpdate separately asks a
' web address for the latest version number.
Imports System.Xml
Module functions
    Sub CheckUpdate()
        ' GetResponse hands back "404" when the request throws, so that text means no answer was
        ' had rather than a version.
        Dim LatestVersion As String = GetResponse("http://files.example/wot/tankcal.latest")
        Dim Latest As Version = Nothing
        ' Prompts only when the reply parses as a Version greater than the running one; for
        ' example, a reply of 1.3 against 1.2.0 has minor 3 above 2 and prompts.
        If Not LatestVersion = "404" And Version.TryParse(LatestVersion, Latest) AndAlso Latest > New Version(Application.ProductVersion) Then
            If MessageBox.Show("Обнаружена новая версия: " & LatestVersion & vbCrLf & "Ваша версия: " & Application.ProductVersion & ". Хотите обновить программу (рекомендуется)", "Ахтунг!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' Mono's shell execute of a URL fails even with xdg-open installed, so the desktop's URL
                ' opener is started by name.
                System.Diagnostics.Process.Start("xdg-open", "http://site.example/?page_id=302")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fetches a URL body as text, returning the string "404" for any exception from the request
    ''' and Nothing for a body containing "Page Not Found".
    ''' </summary>
    Function GetResponse(ByVal URL As String) As String
        Dim Req As System.Net.WebRequest = System.Net.WebRequest.Create(URL)
        Dim Response As System.Net.WebResponse
        Try
            Response = Req.GetResponse()
        Catch
            Return "404"
        End Try
        Dim Body As String
        Using Stream As New IO.StreamReader(Response.GetResponseStream())
            Body = Stream.ReadToEnd
        End Using
        ' An error page can still arrive as a normal response, so its text is screened here.
        If Body.IndexOf("Page Not Found") = -1 Then
            Return Body
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Adds the lvl of every tank in each list and writes the totals and item counts to the labels;
    ''' levels 5 and 8 in team 1 give lbSumm1 13 and lbCount1 2.
    ''' </summary>
    Public Sub GetSum()
        Dim i As Long = 0
        Dim i2 As Long = 0
        Dim CurTank As classes.Tank
        For i = 0 To Calc.lsTanks1.Items.Count - 1
            CurTank = Calc.lsTanks1.Items.Item(i)
            i2 = i2 + CurTank.lvl
        Next
        Calc.lbSumm1.Text = i2
        Calc.lbCount1.Text = Calc.lsTanks1.Items.Count
        ' Reset so team 2's total doesn't start from team 1's.
        i2 = 0
        For i = 0 To Calc.lsTanks2.Items.Count - 1
            CurTank = Calc.lsTanks2.Items.Item(i)
            i2 = i2 + CurTank.lvl
        Next
        Calc.lbSumm2.Text = i2
        Calc.lbCount2.Text = Calc.lsTanks2.Items.Count
    End Sub
    ''' <summary>
    ''' Adds to whichever list the team radio button selects, then refreshes the totals.
    ''' </summary>
    Sub AddTank(ByVal TankName As String, ByVal TankLvl As Long)
        Dim NewTank As New classes.Tank
        NewTank.lvl = TankLvl
        NewTank.model = TankName
        If Calc.rbTeam1.Checked = True Then
            Calc.lsTanks1.Items.Add(NewTank)
        Else
            Calc.lsTanks2.Items.Add(NewTank)
        End If
        Call GetSum()
    End Sub
    Sub DelTank()
        If Calc.rbTeam1.Checked = True Then
            Calc.lsTanks1.Items.Remove(Calc.lsTanks1.SelectedItem)
        Else
            Calc.lsTanks2.Items.Remove(Calc.lsTanks2.SelectedItem)
        End If
        Call GetSum()
    End Sub
    ''' <summary>
    ''' With All set, both lists are emptied, as LoadXML needs before refilling; otherwise only the
    ''' selected team's list is emptied.
    ''' </summary>
    Sub ClearTanks(Optional ByVal All As Boolean = False)
        If All = True Then
            Calc.lsTanks1.Items.Clear()
            Calc.lsTanks2.Items.Clear()
        Else
            If Calc.rbTeam1.Checked = True Then
                Calc.lsTanks1.Items.Clear()
            Else
                Calc.lsTanks2.Items.Clear()
            End If
        End If
        Call GetSum()
    End Sub
    ''' <summary>
    ''' Builds semicolon-separated rows numbered from 1 within each team, keeping its own running
    ''' sum rather than reading the labels; one tank X of level 5 in team 1 gives ;Team 1;, then
    ''' 1;X;5, then ;;5 and a blank line.
    ''' </summary>
    Function GetCSV() As String
        Dim strOut As String = String.Empty
        Dim CurTank As classes.Tank, i As Long = 0, sum As Long = 0

        ' Both lists empty yields an empty string; if only one is empty, its block still appears
        ' with a sum of 0.
        If Calc.lsTanks1.Items.Count = 0 And Calc.lsTanks2.Items.Count = 0 Then
            Return ""
        End If
        strOut = strOut & ";Team 1;" & vbCrLf
        For i = 0 To Calc.lsTanks1.Items.Count - 1
            CurTank = Calc.lsTanks1.Items.Item(i)
            sum = sum + CurTank.lvl
            strOut = strOut & CStr(i + 1) & ";" & CurTank.model & ";" & CurTank.lvl & vbCrLf
        Next
        strOut = strOut & ";;" & sum.ToString & vbCrLf & vbCrLf
        sum = 0
        strOut = strOut & ";Team 2;" & vbCrLf
        For i = 0 To Calc.lsTanks2.Items.Count - 1
            CurTank = Calc.lsTanks2.Items.Item(i)
            sum = sum + CurTank.lvl
            strOut = strOut & CStr(i + 1) & ";" & CurTank.model & ";" & CurTank.lvl & vbCrLf
        Next
        strOut = strOut & ";;" & sum.ToString & vbCrLf & vbCrLf
        Return strOut
    End Function
    ''' <summary>
    ''' Writes each team as a numbered BBCode list; the totals come from the lbSumm labels, so they
    ''' are only right after GetSum has run.
    ''' </summary>
    Function GetBBCode() As String
        Dim strOut As String = String.Empty
        Dim CurTank As classes.Tank
        If Calc.lsTanks1.Items.Count = 0 And Calc.lsTanks2.Items.Count = 0 Then
            Return ""
        End If
        strOut = strOut & "[b]Команда №1[/b]" & vbCrLf & "[list=1]" & vbCrLf
        For i As Long = 0 To Calc.lsTanks1.Items.Count - 1
            CurTank = Calc.lsTanks1.Items.Item(i)
            strOut = strOut & "[*]" & CurTank.model & " - " & CurTank.lvl & vbCrLf
        Next
        strOut = strOut & "[/list]" & vbCrLf & "[b]Итого: " & Calc.lbSumm1.Text & "[/b]" & vbCrLf & vbCrLf
        strOut = strOut & "[b]Команда №2[/b]" & vbCrLf & "[list=1]" & vbCrLf
        For i As Long = 0 To Calc.lsTanks2.Items.Count - 1
            CurTank = Calc.lsTanks2.Items.Item(i)
            strOut = strOut & "[*]" & CurTank.model & " - " & CurTank.lvl & vbCrLf
        Next
        strOut = strOut & "[/list]" & vbCrLf & "[b]Итого: " & Calc.lbSumm2.Text & "[/b]" & vbCrLf & vbCrLf
        Return strOut
    End Function
    ''' <summary>
    ''' Serialises both teams as teamset, team and tank elements, with tank num counted from 0 and
    ''' each team's sum copied from its label.
    ''' </summary>
    Function makeXML() As String
        Dim xmlTank As classes.Tank, i As Long = 0
        Dim xmlOut As New IO.MemoryStream, xmlTW As New XmlTextWriter(xmlOut, System.Text.Encoding.UTF8)
        xmlTW.WriteStartDocument()
        xmlTW.WriteStartElement("teamset")
        xmlTW.WriteStartElement("team")
        xmlTW.WriteAttributeString("number", "1")
        xmlTW.WriteAttributeString("sum", Calc.lbSumm1.Text)
        For i = 0 To Calc.lsTanks1.Items.Count - 1
            xmlTank = Calc.lsTanks1.Items(i)
            xmlTW.WriteStartElement("tank")
            xmlTW.WriteAttributeString("num", i.ToString)
            xmlTW.WriteAttributeString("model", xmlTank.model)
            xmlTW.WriteAttributeString("level", xmlTank.lvl)
            xmlTW.WriteEndElement()
        Next
        xmlTW.WriteEndElement()
        xmlTW.WriteStartElement("team")
        xmlTW.WriteAttributeString("number", "2")
        xmlTW.WriteAttributeString("sum", Calc.lbSumm2.Text)
        For i = 0 To Calc.lsTanks2.Items.Count - 1
            xmlTank = Calc.lsTanks2.Items(i)
            xmlTW.WriteStartElement("tank")
            xmlTW.WriteAttributeString("num", i.ToString)
            xmlTW.WriteAttributeString("model", xmlTank.model)
            xmlTW.WriteAttributeString("level", xmlTank.lvl)
            xmlTW.WriteEndElement()
        Next
        xmlTW.WriteEndElement()
        xmlTW.WriteEndElement()
        xmlTW.WriteEndDocument()
        xmlTW.Flush()
        ' Writing left the stream at its end, so it is rewound before the text is read back.
        xmlOut.Position = 0
        Using xmlReader As IO.StreamReader = New IO.StreamReader(xmlOut)
            Return xmlReader.ReadToEnd()
        End Using
    End Function
    ''' <summary>
    ''' Replaces both lists with tanks from an XML file, filing each tank under the number of the
    ''' last team element seen.
    ''' </summary>
    Sub LoadXML(ByVal File As String)
        Dim xmlTank As classes.Tank, cTeam As Long = 0, xmlTR As XmlTextReader = Nothing
        Try
            xmlTR = New XmlTextReader(File)
            ' A DOCTYPE in the file makes Read throw, which ends in the error box below.
            xmlTR.DtdProcessing = DtdProcessing.Prohibit
            xmlTR.WhitespaceHandling = WhitespaceHandling.None

            ' Both lists are cleared before reading, so a failed read leaves only the tanks read
            ' before the error.
            ClearTanks(True)
            While xmlTR.Read()
                If xmlTR.NodeType = XmlNodeType.Element And xmlTR.Name = "team" Then
                    cTeam = Val(xmlTR.GetAttribute("number"))
                End If
                If xmlTR.NodeType = XmlNodeType.Element And xmlTR.Name = "tank" Then
                    xmlTank = New classes.Tank
                    xmlTank.model = xmlTR.GetAttribute("model")
                    xmlTank.lvl = xmlTR.GetAttribute("level")
                    ' GetSum adds the levels up as numbers, so a level that isn't one fails the read.
                    If xmlTank.lvl IsNot Nothing And Not IsNumeric(xmlTank.lvl) Then Throw New InvalidCastException("Уровень не число: " & xmlTank.lvl)
                    ' Tanks under a team number other than 1 or 2, including any before the first
                    ' team element, are dropped.
                    If cTeam = 1 Then
                        Calc.lsTanks1.Items.Add(xmlTank)
                    ElseIf cTeam = 2 Then
                        Calc.lsTanks2.Items.Add(xmlTank)
                    End If
                End If
            End While

        Catch ex As Exception
            MsgBox("Ошибка чтения XML:" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Ошибка")
        Finally
            If xmlTR IsNot Nothing Then xmlTR.Close()
        End Try
        ' Runs after success or failure, so the labels match whatever the lists now hold.
        Call GetSum()
    End Sub
End Module
