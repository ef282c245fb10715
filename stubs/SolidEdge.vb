' Stand-in for Solid Edge, the CAD system that CAD Print-Manager attaches to and prints from.
' It can't be had here, so this plain stand-in holds only the members frmMain calls. Solid Edge
' runs while the setting SOLIDEDGE_DOCUMENT names its active document; SOLIDEDGE_SHEETSIZE gives
' the SheetSizeOption of the active draft sheet. PrintOut prints by writing one line to standard
' output.

Namespace Global.SolidEdgeConstants

    Public Enum DocumentTypeConstants
        igPartDocument = 1
        igDraftDocument = 2
        igAssemblyDocument = 3
    End Enum

End Namespace

Namespace Global.SolidEdgeFramework

    ''' <summary>
    ''' The running Solid Edge. Creating it attaches to it, and fails when it isn't running.
    ''' </summary>
    <System.Runtime.InteropServices.ProgId("SolidEdge.Application")>
    Public Class Application
        Private m_sDocument As String = Environment.GetEnvironmentVariable("SOLIDEDGE_DOCUMENT")

        Public Sub New()
            If String.IsNullOrEmpty(m_sDocument) Then Throw New InvalidOperationException("Solid Edge läuft nicht.")
        End Sub

        Public ReadOnly Property ActiveDocumentType() As SolidEdgeConstants.DocumentTypeConstants
            Get
                Select Case LCase(IO.Path.GetExtension(m_sDocument))
                    Case ".par", ".psm"
                        Return SolidEdgeConstants.DocumentTypeConstants.igPartDocument
                    Case ".asm"
                        Return SolidEdgeConstants.DocumentTypeConstants.igAssemblyDocument
                    Case ".dft"
                        Return SolidEdgeConstants.DocumentTypeConstants.igDraftDocument
                End Select
                Return 0
            End Get
        End Property

        Public ReadOnly Property ActiveDocument() As Object
            Get
                Select Case ActiveDocumentType
                    Case SolidEdgeConstants.DocumentTypeConstants.igPartDocument
                        Return New SolidEdgePart.PartDocument(m_sDocument)
                    Case SolidEdgeConstants.DocumentTypeConstants.igAssemblyDocument
                        Return New SolidEdgeAssembly.AssemblyDocument(m_sDocument)
                    Case SolidEdgeConstants.DocumentTypeConstants.igDraftDocument
                        Return New SolidEdgeDraft.DraftDocument(m_sDocument)
                End Select
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>
    ''' What the three document types share: their name and PrintOut.
    ''' </summary>
    Public MustInherit Class Document
        Private m_sName As String

        Protected Sub New(ByVal Name As String)
            m_sName = Name
        End Sub

        Public Sub PrintOut(Optional ByVal Printer As Object = Nothing, Optional ByVal NumberOfCopies As Object = Nothing, Optional ByVal Orientation As Object = Nothing, Optional ByVal PaperSize As Object = Nothing, Optional ByVal Scale As Object = Nothing)
            Console.WriteLine("PrintOut " & m_sName & " printer=" & Printer & " copies=" & NumberOfCopies & " orientation=" & Orientation & " paper=" & PaperSize & " scale=" & Scale)
        End Sub
    End Class

End Namespace

Namespace Global.SolidEdgePart

    Public Class PartDocument
        Inherits SolidEdgeFramework.Document

        Public Sub New(ByVal Name As String)
            MyBase.New(Name)
        End Sub
    End Class

End Namespace

Namespace Global.SolidEdgeAssembly

    Public Class AssemblyDocument
        Inherits SolidEdgeFramework.Document

        Public Sub New(ByVal Name As String)
            MyBase.New(Name)
        End Sub
    End Class

End Namespace

Namespace Global.SolidEdgeDraft

    Public Class DraftDocument
        Inherits SolidEdgeFramework.Document

        Public Sub New(ByVal Name As String)
            MyBase.New(Name)
        End Sub

        Public ReadOnly Property ActiveSheet() As Sheet
            Get
                Return New Sheet
            End Get
        End Property
    End Class

    Public Class Sheet
        Public ReadOnly Property SheetSetup() As SheetSetup
            Get
                Return New SheetSetup
            End Get
        End Property
    End Class

    Public Class SheetSetup
        Public ReadOnly Property SheetSizeOption() As Integer
            Get
                Return CInt(Val(Environment.GetEnvironmentVariable("SOLIDEDGE_SHEETSIZE")))
            End Get
        End Property
    End Class

End Namespace
