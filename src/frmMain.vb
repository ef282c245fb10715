' Runs a small form that sends the document open in a running Solid Edge session to one of several
' network printers at a chosen paper size, then quits. On load it refuses a second running copy,
' fills the user, client and OS labels, enables only the print buttons whose printer is installed,
' and attaches to Solid Edge, which also records the active document type in m_SEObject. Each
' print button calls Ausdruck with a printer path and a size index. Ausdruck reattaches, prints
' the active document with the orientation held in vOrientation, waits a second and ends the
' program. The orientation radio buttons keep vOrientation in step with the user's choice.
Imports SolidEdgeGeometry
Imports SolidEdgeFrameworkSupport
Imports SolidEdgePart
Imports SolidEdgeAssembly
Imports SolidEdgeConstants
Imports SolidEdgeDraft

Imports System.Threading
Imports System.Drawing.Printing

Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal


Public Class frmMain

    ''' <summary>
    ''' Entry point: runs the message loop on a new form, so closing the form or calling
    ''' Application.Exit ends the program.
    ''' </summary>
    Public Shared Sub Main()

        Application.Run(New frmMain)
    End Sub



    Public Sub New()
        MyBase.New()

        'Wird vom Windows Form-Designer benötigt.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Drives the status-bar clock. Because it is declared without WithEvents, its Tick handler is
    ''' attached with AddHandler in frmMain_Load instead of a Handles clause.
    ''' </summary>
    Private m_tmr As New System.Windows.Forms.Timer
    Dim m_iTime As Integer                 'Zeitzähler
    Dim m_sRoot As String
    ''' <summary>
    ''' Holds "Assembly", "Draft" or "Part" for the active document, or Nothing when it is none of
    ''' these. It is set by fobjGetApplication and read by Ausdruck.
    ''' </summary>
    Dim m_SEObject As String

    ''' <summary>
    ''' The running Solid Edge application, set by set_SE. Ausdruck takes ActiveDocument from it.
    ''' </summary>
    Dim oApp As SolidEdgeFramework.Application

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden until the duplicate-instance check has passed.
        Me.Visible = False

        Dim iCnt As Integer = 0
        Dim p As System.Diagnostics.Process
        For Each p In System.Diagnostics.Process.GetProcesses
            ' The running copy counts itself, so a count of 2 or more means another process with
            ' this name is already running.
            If p.ProcessName = "CADPrintManager" Then iCnt += 1
        Next
        If iCnt > 1 Then
            MsgBox("Das Programm wurde bereits gestartet.", MsgBoxStyle.Exclamation)
            Application.Exit()
            Exit Sub
        End If


        AddHandler m_tmr.Tick, AddressOf tmrMain_Tick
        m_tmr.Interval = 50
        ' The tick handler stops the timer after 100 ticks, so the clock updates for about 5
        ' seconds (100 × 50 ms) and then shows a fixed time.
        m_tmr.Start()
        Me.picEXIT.Select()
        Me.Visible = True
        Me.Refresh()

        ' *** checken ob Security-Variablen OK ***
        Try
            ' Any exception in this block, from reading the identity or checking the printers,
            ' shows the security message and exits. A failed Solid Edge connection does not reach
            ' the Catch, because set_SE ends the process itself.
            Dim objIdentity As HIdentity
            objIdentity = New HIdentity
            ' *** globale Variablen schon mal füllen ***
            vClientName = objIdentity.GetClientName
            vUserName = objIdentity.GetUserName
            vOSName = objIdentity.GetOS()
            ' 2 is the value that rbnLandscape_CheckedChanged sets for landscape, so printing
            ' starts in landscape.
            vOrientation = 2

            ' *** Progressbar initialisieren ***
            prbMain.Minimum = 0

            ' *** weitere Maskenwerte übertragen ***
            Me.lblClient.Text = vClientName
            Me.lblUser.Text = vUserName
            pnlOS.Text = vOSName
            pnlDate.Text = Format(Now, "dd.MM.yyyy")
            pnlTime.Text = Format(Now, "HH:mm:ss")

            ' force masken-refresh
            Me.Refresh()

            ' *** Drucker checken ***
            check_Printer()

            ' *** Verbindung zu Solid Edge herstellen ***
            set_SE()
        Catch ex As Exception
            MsgBox("<<< Security-Problem >>>" & vbNewLine & vbNewLine & "Bitte nachfolgenden Dialog durch Drücken" & vbNewLine & "auf den Button 'Beenden' schließen" & vbNewLine & "und den Administrator benachrichtigen!" & vbNewLine & vbNewLine & "Error Code: " & ex.Message, MsgBoxStyle.Critical)
            Application.Exit()
        End Try

        Me.Refresh()
    End Sub

    'diese Routine wird jedes mal durchlaufen
    Private Sub tmrMain_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        pnlTime.Text = Format(Now, "HH:mm:ss")
        m_iTime = m_iTime + 1
        If m_iTime > 99 Then
            m_tmr.Stop()
        End If
    End Sub

    ' *** Solid Edge-Objekt auf gültigkeit checken ***
    Private Sub set_SE()
        ' On failure, End stops the process at once, so no later Load, print or Exit step runs.
        oApp = fobjGetApplication()
        If oApp Is Nothing Then
            'Fehlermeldung
            MsgBox("<<< Verbindungs-Problem >>>" & vbNewLine & vbNewLine & "Es konnte keine Kommunikation mit Solid Edge hergestellt werden." & vbNewLine & "Wenn Solid Edge bereits gestartet ist, bitte den Administrator benachrichtigen!", MsgBoxStyle.Critical)
            End
        End If
    End Sub

    ''' <summary>
    ''' Attaches to a running Solid Edge instance through late binding and classifies its active
    ''' document into m_SEObject. It returns Nothing when no instance is found. The result is typed
    ''' As Object, so the ActiveDocumentType calls below are resolved at run time.
    ''' </summary>
    Private Function fobjGetApplication() As Object
        ' With Resume Next, an error from any line below is skipped too. If ActiveDocumentType
        ' fails, e.g. with no document open, Nothing is returned as when no Solid Edge runs.
        On Error Resume Next 'so geht das Programm nicht ab
        fobjGetApplication = GetObject(, "solidedge.application") 'hole Solid Edge Commander-Name
        If Err.Number <> 0 Then 'kein aktives Solid Edge vorhanden
            Err.Clear()
            fobjGetApplication = Nothing
            Exit Function
        End If
        ' *** checken ob Part, Assembly oder Draft geöffnet ist ***
        m_SEObject = Nothing
        If fobjGetApplication.ActiveDocumentType = SolidEdgeConstants.DocumentTypeConstants.igAssemblyDocument Then
            m_SEObject = "Assembly"
        ElseIf fobjGetApplication.ActiveDocumentType = SolidEdgeConstants.DocumentTypeConstants.igDraftDocument Then
            m_SEObject = "Draft"
        ElseIf fobjGetApplication.ActiveDocumentType = SolidEdgeConstants.DocumentTypeConstants.igPartDocument Then
            m_SEObject = "Part"
        End If
        If Err.Number <> 0 Then fobjGetApplication = Nothing
    End Function

    Private Sub picEXIT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picEXIT.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Each print button passes a printer path and a size index from 0 to 4. That index is the
    ''' digit after "A" in the button name and in the hint text Ausdruck builds.
    ''' </summary>
    Private Sub btnMeteorA0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeteorA0.Click
        Ausdruck("\\plotter.example\MeteorPS", 0)
    End Sub

    Private Sub btnMeteorA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeteorA1.Click
        Ausdruck("\\plotter.example\MeteorPS", 1)
    End Sub

    Private Sub btnMeteorA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeteorA2.Click
        Ausdruck("\\plotter.example\MeteorPS", 2)
    End Sub

    Private Sub btnMeteorA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeteorA3.Click
        Ausdruck("\\plotter.example\MeteorPS", 3)
    End Sub

    Private Sub btnMeteorA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeteorA4.Click
        Ausdruck("\\plotter.example\MeteorPS", 4)
    End Sub

    Private Sub btnLS001A3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLS001A3.Click
        Ausdruck("\\printsrv.example\LS-001", 3)
    End Sub

    Private Sub btnLS001A4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLS001A4.Click
        Ausdruck("\\printsrv.example\LS-001", 4)
    End Sub

    Private Sub btnLS002A3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLS002A3.Click
        Ausdruck("\\printsrv.example\LS-002", 3)
    End Sub

    Private Sub btnLS002A4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLS002A4.Click
        Ausdruck("\\printsrv.example\LS-002", 4)
    End Sub

    Private Sub btnLS003A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLS003A4.Click
        Ausdruck("\\printsrv.example\LS-003", 4)
    End Sub

    Private Sub btnLS004A4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLS004A4.Click
        Ausdruck("\\printsrv.example\LS-004", 4)
    End Sub

    Private Sub btnhpavA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhpavA3.Click
        Ausdruck("\\printsrv.example\HP-AV", 3)
    End Sub

    Private Sub btnhpavA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhpavA4.Click
        Ausdruck("\\printsrv.example\HP-AV", 4)
    End Sub

    ''' <summary>
    ''' Prints the active document on Printer and then closes the program, so each run prints one
    ''' job. Size picks two codes: lePaper is handed to PrintOut as the paper, and lePaperSizeOption
    ''' is only compared with the draft sheet's SheetSizeOption to word the hint.
    ''' </summary>
    Private Sub Ausdruck(ByVal Printer As String, ByVal Size As Integer)
        Dim lePaper As Integer
        Dim lePaperSizeOption As Integer
        ' Every index the buttons pass, 0 to 4, has a case here. The codes are used exactly as
        ' written.
        Select Case Size
            Case 0
                lePaper = 42
                lePaperSizeOption = 37

            Case 1
                lePaper = 43
                lePaperSizeOption = 35

            Case 2
                lePaper = 44
                lePaperSizeOption = 33

            Case 3
                lePaper = 8
                lePaperSizeOption = 31

            Case 4
                lePaper = 9
                lePaperSizeOption = 29

        End Select
        ' The active document may have changed since the start, so its type is read again. If it
        ' is none of the three types, m_SEObject stays empty. Nothing is printed, but the wait and
        ' exit below still happen.
        set_SE()
        Select Case Me.m_SEObject
            Case "Assembly"
                Dim docAss As SolidEdgeAssembly.AssemblyDocument
                ' The active document is assigned to a typed variable so that PrintOut is called
                ' through the assembly interface. The hint is shown and repainted before the call
                ' so the user sees it while printing runs.
                docAss = oApp.ActiveDocument
                Me.lblHinweis.Visible = True
                Me.Refresh()
                docAss.PrintOut(Printer, 1, vOrientation, lePaper)
            Case "Draft"
                Dim docDraft As SolidEdgeDraft.DraftDocument
                docDraft = oApp.ActiveDocument
                ' Example: Size 3 gives option 31. A sheet whose SheetSizeOption is 29 falls below
                ' that, so the enlargement note ending in "A3" is appended; Str(3) yields " 3" and
                ' Trim drops the space. For any sheet value, exactly one of the three tests holds.
                If docDraft.ActiveSheet.SheetSetup.SheetSizeOption < lePaperSizeOption Then Me.lblHinweis.Text &= "    -   Vergrösserung auf A" & Trim(Str(Size))
                If docDraft.ActiveSheet.SheetSetup.SheetSizeOption = lePaperSizeOption Then Me.lblHinweis.Text &= "    -   1:1 auf A" & Trim(Str(Size))
                If docDraft.ActiveSheet.SheetSetup.SheetSizeOption > lePaperSizeOption Then Me.lblHinweis.Text &= "    -   Verkleinerung auf A" & Trim(Str(Size))
                Me.lblHinweis.Visible = True
                Me.Refresh()
                ' The draft is printed on lePaper with no fixed scale, so the sheet is fitted to the
                ' chosen size as the hint says.
                docDraft.PrintOut(Printer, 1, vOrientation, lePaper)
            Case "Part"
                Dim docPart As SolidEdgePart.PartDocument
                docPart = oApp.ActiveDocument
                Me.lblHinweis.Visible = True
                Me.Refresh()
                docPart.PrintOut(Printer, 1, vOrientation, lePaper)
        End Select
        ' The one-second pause keeps the hint on screen briefly before the program quits.
        Thread.Sleep(1000)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Darkens and enables the labels and buttons of each printer found among the installed
    ''' printers. Controls of printers that are not found keep their designer state. Installed names
    ''' are lowercased before they are compared with the lowercase literals, so their case does not
    ''' matter.
    ''' </summary>
    Private Sub check_Printer()
        For Each Printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Select Case Printer.ToLower
                Case "\\plotter.example\meteorps"
                    Me.lblMeteor.ForeColor = Color.Black
                    btnMeteorA0.ForeColor = Color.Black
                    btnMeteorA1.ForeColor = Color.Black
                    btnMeteorA2.ForeColor = Color.Black
                    btnMeteorA3.ForeColor = Color.Black
                    btnMeteorA4.ForeColor = Color.Black
                    btnMeteorA0.Enabled = True
                    btnMeteorA1.Enabled = True
                    btnMeteorA2.Enabled = True
                    btnMeteorA3.Enabled = True
                    btnMeteorA4.Enabled = True
                Case "\\printsrv.example\ls-001"
                    Me.lblLS001.ForeColor = Color.Black
                    btnLS001A3.ForeColor = Color.Black
                    btnLS001A4.ForeColor = Color.Black
                    btnLS001A3.Enabled = True
                    btnLS001A4.Enabled = True
                Case "\\printsrv.example\ls-002"
                    Me.lblLS002.ForeColor = Color.Black
                    btnLS002A3.ForeColor = Color.Black
                    btnLS002A4.ForeColor = Color.Black
                    btnLS002A3.Enabled = True
                    btnLS002A4.Enabled = True
                Case "\\printsrv.example\ls-003"
                    Me.lblLS003.ForeColor = Color.Black
                    ' The LS-003 and LS-004 branches each also darken one extra label next to
                    ' their printer label.
                    Me.lblSIE.ForeColor = Color.Black
                    btnLS003A4.ForeColor = Color.Black
                    btnLS003A4.Enabled = True
                Case "\\printsrv.example\ls-004"
                    Me.lblLS004.ForeColor = Color.Black
                    Me.lblVERSUCH.ForeColor = Color.Black
                    btnLS004A4.ForeColor = Color.Black
                    btnLS004A4.Enabled = True
                Case "\\printsrv.example\hp-av"
                    Me.lblhpav.ForeColor = Color.Black
                    btnhpavA3.ForeColor = Color.Black
                    btnhpavA4.ForeColor = Color.Black
                    btnhpavA3.Enabled = True
                    btnhpavA4.Enabled = True
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Switching orientation fires both radio handlers, and both write the same value. Whichever
    ''' runs last, vOrientation ends as 2 for landscape and 1 for portrait.
    ''' </summary>
    Private Sub rbnLandscape_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbnLandscape.CheckedChanged
        If Me.rbnLandscape.Checked Then vOrientation = 2 Else vOrientation = 1
    End Sub

    Private Sub rbnPortrait_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbnPortrait.CheckedChanged
        If Me.rbnPortrait.Checked Then vOrientation = 1 Else vOrientation = 2
    End Sub

End Class
