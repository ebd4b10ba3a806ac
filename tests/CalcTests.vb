Imports System.IO

''' <summary>
''' The main form's jobs, driven through its controls as a user drives them.
''' </summary>
Public Class CalcTests
    ''' <summary>
    ''' A new default Calc of this thread, shown. Its start-up update check finds no newer version.
    ''' </summary>
    Private Function Main() As Calc
        Served.Latest(Application.ProductVersion)
        Global.tankcalc.My.MyProject.Forms.Calc = Nothing
        Dim Form As Calc = Global.tankcalc.My.MyProject.Forms.Calc
        Form.Show()
        Return Form
    End Function

    Private Sub Click(ByVal Form As Calc, ByVal Caption As String)
        For Each Page As TabPage In Form.tbCountry.TabPages
            For Each Button As Control In Page.Controls
                If Button.Text = Caption Then
                    Form.tbCountry.SelectedTab = Page
                    CType(Button, Button).PerformClick()
                    Return
                End If
            Next
        Next
        Throw New ArgumentException(Caption)
    End Sub

    Private Function Texts(ByVal List As ListBox) As String()
        Return List.Items.Cast(Of Object).Select(Function(t) t.ToString()).ToArray()
    End Function

    <Fact>
    Sub OpeningAsksTheUpdateServer()
        Dim Out As IO.TextWriter = Console.Out, Log As New IO.StringWriter
        Console.SetOut(Log)
        Try
            Main()
        Finally
            Console.SetOut(Out)
        End Try
        Assert.Contains("GET /wot/tankcal.latest 200 OK", Log.ToString())
    End Sub

    <Fact>
    Sub TankButtonsAddToTheChosenTeam()
        Dim Form As Calc = Main()
        Click(Form, "МС-1")
        Click(Form, "Т-34")
        Click(Form, "ИС-7")
        Form.rbTeam2.Checked = True
        Click(Form, "Pz VI Tiger")
        Click(Form, "T14")
        Assert.Equal({"(1) МС-1", "(5) Т-34", "(10) ИС-7"}, Texts(Form.lsTanks1))
        Assert.Equal({"(7) Pz VI Tiger", "(5) T14"}, Texts(Form.lsTanks2))
        Assert.Equal({"16", "3", "12", "2"}, {Form.lbSumm1.Text, Form.lbCount1.Text, Form.lbSumm2.Text, Form.lbCount2.Text})
    End Sub

    <Fact>
    Sub EveryTankButtonGivesItsTier()
        Dim Form As Calc = Main()
        For Each Row As String In File.ReadAllLines("tiers.tsv").Skip(1)
            Dim Cells As String() = Row.Split(ControlChars.Tab)
            Dim Button As Button = Form.Controls.Find(Cells(0), True).Single()
            Assert.Equal(Cells(3), Button.Parent.Text)
            Form.tbCountry.SelectedTab = Button.Parent
            Button.PerformClick()
            Assert.Equal("(" & Cells(2) & ") " & Cells(1), Form.lsTanks1.Items(Form.lsTanks1.Items.Count - 1).ToString())
        Next
        Assert.Equal(103, Form.lsTanks1.Items.Count)
    End Sub

    <Fact>
    Sub MinusRemovesTheSelectedTankOfTheChosenTeamOnly()
        Dim Form As Calc = Main()
        Click(Form, "МС-1")
        Click(Form, "Т-34")
        Form.rbTeam2.Checked = True
        Click(Form, "T30")
        Click(Form, "M6")
        Form.lsTanks1.SelectedIndex = 0
        Form.lsTanks2.SelectedIndex = 1
        Form.btListDel1.PerformClick()
        Assert.Equal({"(1) МС-1", "(5) Т-34"}, Texts(Form.lsTanks1))
        Assert.Equal({"(10) T30"}, Texts(Form.lsTanks2))
        Assert.Equal({"10", "1"}, {Form.lbSumm2.Text, Form.lbCount2.Text})
        Form.rbTeam1.Checked = True
        Form.btListDel1.PerformClick()
        Assert.Equal({"(5) Т-34"}, Texts(Form.lsTanks1))
        Assert.Equal({"5", "1"}, {Form.lbSumm1.Text, Form.lbCount1.Text})
    End Sub

    <Fact>
    Sub MinusWithNothingSelectedLeavesBothLists()
        Dim Form As Calc = Main()
        Click(Form, "МС-1")
        Form.rbTeam2.Checked = True
        Click(Form, "T30")
        Form.lsTanks2.SelectedIndex = -1
        Form.btListDel1.PerformClick()
        Assert.Equal({"(1) МС-1"}, Texts(Form.lsTanks1))
        Assert.Equal({"(10) T30"}, Texts(Form.lsTanks2))
    End Sub

    <Fact>
    Sub ClearEmptiesTheChosenTeamAndClearAllBoth()
        Dim Form As Calc = Main()
        Click(Form, "МС-1")
        Form.rbTeam2.Checked = True
        Click(Form, "T30")
        Form.btClear.PerformClick()
        Assert.Equal({"(1) МС-1"}, Texts(Form.lsTanks1))
        Assert.Empty(Texts(Form.lsTanks2))
        Assert.Equal({"0", "0"}, {Form.lbSumm2.Text, Form.lbCount2.Text})
        Click(Form, "T30")
        Form.menuClear.PerformClick()
        Assert.Empty(Texts(Form.lsTanks1))
        Assert.Empty(Texts(Form.lsTanks2))
        Assert.Equal({"0", "0", "0", "0"}, {Form.lbSumm1.Text, Form.lbCount1.Text, Form.lbSumm2.Text, Form.lbCount2.Text})
    End Sub

    <Fact>
    Sub CsvNumbersEachTeamAndTotalsIt()
        Dim Form As Calc = Main()
        Assert.Equal("", GetCSV())
        Click(Form, "МС-1")
        Click(Form, "Т-34")
        Assert.Equal(";Team 1;" & vbCrLf & "1;МС-1;1" & vbCrLf & "2;Т-34;5" & vbCrLf & ";;6" & vbCrLf & vbCrLf &
                     ";Team 2;" & vbCrLf & ";;0" & vbCrLf & vbCrLf, GetCSV())
    End Sub

    <Fact>
    Sub XmlWrittenByExportIsReadBackIntoTheSameTeams()
        Dim Form As Calc = Main()
        Click(Form, "МС-1")
        Click(Form, "Т-34")
        Form.rbTeam2.Checked = True
        Click(Form, "Maus")
        Dim Xml As String = makeXML()
        Assert.Contains("<team number=""1"" sum=""6""><tank num=""0"" model=""МС-1"" level=""1"" /><tank num=""1"" model=""Т-34"" level=""5"" /></team>", Xml)
        Assert.Contains("<team number=""2"" sum=""10""><tank num=""0"" model=""Maus"" level=""10"" /></team>", Xml)
        Dim Saved As String = Path.GetTempFileName()
        File.WriteAllText(Saved, Xml)
        ClearTanks(True)
        LoadXML(Saved)
        Assert.Equal({"(1) МС-1", "(5) Т-34"}, Texts(Form.lsTanks1))
        Assert.Equal({"(10) Maus"}, Texts(Form.lsTanks2))
        Assert.Equal({"6", "2", "10", "1"}, {Form.lbSumm1.Text, Form.lbCount1.Text, Form.lbSumm2.Text, Form.lbCount2.Text})
    End Sub

    <Fact>
    Sub XmlWithALevelThatIsNoNumberFailsTheReadAfterTheTanksBeforeIt()
        Dim Form As Calc = Main()
        Dim Saved As String = Path.GetTempFileName()
        File.WriteAllText(Saved, "<teamset><team number=""1""><tank model=""МС-1"" level=""1"" /><tank model=""Т-34"" level=""пять"" /></team></teamset>")
        ' The error box is modal, so a timer of this thread closes it and keeps its caption.
        Dim Shown As String = Nothing, Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    For Each Box As Form In Application.OpenForms
                                        If TypeOf Box IsNot Calc Then Shown = Box.Text : Box.Close() : Exit For
                                    Next
                                End Sub
        Closer.Start()
        LoadXML(Saved)
        Closer.Stop()
        Assert.Equal("Ошибка", Shown)
        Assert.Equal({"(1) МС-1"}, Texts(Form.lsTanks1))
        Assert.Equal({"1", "1"}, {Form.lbSumm1.Text, Form.lbCount1.Text})
    End Sub

    <Fact>
    Sub ForumExportOpensTheTextWithBothTeamsAndCopiesIt()
        Dim Form As Calc = Main()
        Click(Form, "Т-34")
        Form.rbTeam2.Checked = True
        Click(Form, "Maus")
        Form.menuExportBBcode.PerformClick()
        Dim View As textview = Global.tankcalc.My.MyProject.Forms.textview
        Assert.True(View.Visible)
        Assert.Equal("[b]Команда №1[/b]" & vbCrLf & "[list=1]" & vbCrLf & "[*]Т-34 - 5" & vbCrLf & "[/list]" & vbCrLf & "[b]Итого: 5[/b]" & vbCrLf & vbCrLf &
                     "[b]Команда №2[/b]" & vbCrLf & "[list=1]" & vbCrLf & "[*]Maus - 10" & vbCrLf & "[/list]" & vbCrLf & "[b]Итого: 10[/b]" & vbCrLf & vbCrLf,
                     View.txExport.Text)
        View.btCopyAll.PerformClick()
        Assert.Equal(View.txExport.Text, Clipboard.GetText())
        View.Close()
    End Sub

    <Fact>
    Sub ViewMenuSetsOnTopAndOpacity()
        Dim Form As Calc = Main()
        Form.menuOnTop.PerformClick()
        Assert.True(Form.TopMost And Form.menuOnTop.Checked)
        Form.menuOnTop.PerformClick()
        Assert.False(Form.TopMost Or Form.menuOnTop.Checked)
        Form.menuOpacity25.PerformClick()
        Assert.Equal(0.25, Form.Opacity, 2)
        Form.menuOpacity100.PerformClick()
        Assert.Equal(1.0, Form.Opacity, 2)
    End Sub

    <Fact>
    Sub ExitClosesTheForm()
        Dim Form As Calc = Main()
        Form.menuExit.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub
End Class
