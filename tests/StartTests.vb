<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ''' <summary>
    ''' Reaches the main form the way the program's start does, through My.Application.
    ''' </summary>
    Private Class Start
        Inherits tankcalc.My.MyApplication
        Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub MainWindowOpens()
        Served.Latest(Application.ProductVersion)
        Global.tankcalc.My.MyProject.Forms.Calc = Nothing
        Dim Main As tankcalc.Calc = New Start().MainWindow()
        Main.Show()
        Assert.Equal("Калькулятор танков", Main.Text)
        Assert.Equal({"СССР", "Германия", "Америка", "Франция", "Премиум"}, Main.tbCountry.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
        Assert.True(Main.rbTeam1.Checked)
        Assert.Equal({"0", "0", "0", "0"}, {Main.lbSumm1.Text, Main.lbCount1.Text, Main.lbSumm2.Text, Main.lbCount2.Text})
        Main.Close()
    End Sub
End Class
