Imports System.IO
Imports Xunit

''' <summary>
''' The jobs of frmMain, shown as Main shows it, with the Solid Edge stand-in and the CUPS queues
''' of stubs/cups running. The settings and the module fields are shared, so the tests stay in
''' this one class, which xunit runs one test at a time.
''' </summary>
Public Class frmMainTests

    ' Solid Edge runs with Document active, then the tool starts.
    Private Function Starte(ByVal Document As String, Optional ByVal SheetSize As String = Nothing) As frmMain
        Environment.SetEnvironmentVariable("SOLIDEDGE_DOCUMENT", Document)
        ' Setting the variable on every start, even to Nothing, keeps a sheet size from an earlier
        ' test from reaching this one.
        Environment.SetEnvironmentVariable("SOLIDEDGE_SHEETSIZE", SheetSize)
        Dim f As New frmMain
        ' Show raises Load, which the load and printer checks below rely on.
        f.Show()
        Return f
    End Function

    Private Function Finde(ByVal f As Form, ByVal Name As String) As Control
        ' Find searches nested controls too, and indexing (0) throws when no control has that
        ' name, so a renamed control fails the test at once.
        Return f.Controls.Find(Name, True)(0)
    End Function

    ' Clicks the button and returns what was printed.
    Private Function Klicke(ByVal f As Form, ByVal Button As String) As String
        Dim sOut As New StringWriter
        Dim oOut As TextWriter = Console.Out
        Console.SetOut(sOut)
        Try
            CType(Finde(f, Button), Button).PerformClick()
        Finally
            Console.SetOut(oOut)
        End Try
        ' Trim drops the newline WriteLine adds, so one job compares equal to its single line and
        ' no job to "".
        Return sOut.ToString.Trim
    End Function

    <Fact>
    Public Sub Load_ShowsClientUserOSAndDate()
        Dim f As frmMain = Starte("Welle.par")
        Dim sbr As StatusBar = Finde(f, "sbrMain")
        Assert.Equal(Environment.MachineName, Finde(f, "lblClient").Text)
        Assert.Equal(Environment.UserName, Finde(f, "lblUser").Text)
        Assert.Equal(New HIdentity().GetOS(), sbr.Panels(0).Text)
        Assert.Equal(Format(Now, "dd.MM.yyyy"), sbr.Panels(2).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CheckPrinter_EnablesInstalledPrintersOnly()
        Dim f As frmMain = Starte("Welle.par")
        ' Every control listed here must be enabled and black; only the hpav group below is
        ' expected to be greyed out and disabled.
        For Each sName As String In New String() {"lblMeteor", "btnMeteorA0", "btnMeteorA1", "btnMeteorA2", "btnMeteorA3", "btnMeteorA4", "lblLS001", "btnLS001A3", "btnLS001A4", "lblLS002", "btnLS002A3", "btnLS002A4", "lblLS003", "lblSIE", "btnLS003A4", "lblLS004", "lblVERSUCH", "btnLS004A4"}
            Assert.True(Finde(f, sName).Enabled, sName)
            Assert.Equal(Color.Black, Finde(f, sName).ForeColor)
        Next
        For Each sName As String In New String() {"lblhpav", "btnhpavA3", "btnhpavA4"}
            Assert.Equal(Color.Silver, Finde(f, sName).ForeColor)
        Next
        Assert.False(Finde(f, "btnhpavA3").Enabled)
        Assert.False(Finde(f, "btnhpavA4").Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub Ausdruck_PrintsPartWithPaperOfSize()
        Dim f As frmMain = Starte("Welle.par")
        Assert.Equal("PrintOut Welle.par printer=\\printsrv.example\LS-001 copies=1 orientation=2 paper=8 scale=", Klicke(f, "btnLS001A3"))
        ' Printing is expected to hide the form.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub Ausdruck_PrintsAssemblyWithPaperOfSize()
        Dim f As frmMain = Starte("Getriebe.asm")
        Assert.Equal("PrintOut Getriebe.asm printer=\\plotter.example\MeteorPS copies=1 orientation=2 paper=42 scale=", Klicke(f, "btnMeteorA0"))
    End Sub

    <Theory>
    <InlineData("29", "Vergrösserung auf A3")>
    <InlineData("31", "1:1 auf A3")>
    <InlineData("33", "Verkleinerung auf A3")>
    Public Sub Ausdruck_PrintsDraftOnPaperOfSizeWithHint(ByVal SheetSize As String, ByVal Hinweis As String)
        ' SheetSize feeds SheetSetup.SheetSizeOption of the draft's active sheet; each value picks
        ' another hint while the printed line stays the same.
        Dim f As frmMain = Starte("Plan.dft", SheetSize)
        Dim lblHinweis As Control = Finde(f, "lblHinweis")
        Assert.Equal("PrintOut Plan.dft printer=\\printsrv.example\LS-002 copies=1 orientation=2 paper=8 scale=", Klicke(f, "btnLS002A3"))
        Assert.Equal("Der Ausdruck erfolgt !!!    -   " & Hinweis, lblHinweis.Text)
    End Sub

    <Fact>
    Public Sub Ausdruck_PrintsPortraitAfterHochformat()
        Dim f As frmMain = Starte("Welle.par")
        ' Choosing the portrait button turns orientation 2 into 1 in the job.
        CType(Finde(f, "rbnPortrait"), RadioButton).PerformClick()
        Assert.Equal("PrintOut Welle.par printer=\\printsrv.example\LS-003 copies=1 orientation=1 paper=9 scale=", Klicke(f, "btnLS003A4"))
    End Sub

    <Fact>
    Public Sub Ausdruck_PrintsNothingForOtherDocument()
        Dim f As frmMain = Starte("Notiz.txt")
        Assert.Equal("", Klicke(f, "btnLS004A4"))
        Assert.False(f.Visible)
    End Sub

End Class
