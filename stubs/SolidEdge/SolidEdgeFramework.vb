' Stand-in for Solid Edge's running application (SolidEdgeFramework), which can't be had off Windows:
' its active document is the file that the environment variable SOLIDEDGE_DOCUMENT names.
Namespace SolidEdgeFramework

    Public Enum DocumentTypeConstants
        igUnknownDocument
        igPartDocument
        igSheetMetalDocument
        igAssemblyDocument
        igDraftDocument
    End Enum

    Public Class Application

        Private bScreenUpdating As Boolean = True

        ' The extension gives the document's type; a part file holds one feature name a line.
        Friend Sub New(sPath As String)
            Select Case IO.Path.GetExtension(sPath).ToLower
                Case ".par"
                    ActiveDocumentType = DocumentTypeConstants.igPartDocument
                    ActiveDocument = New SolidEdgePart.PartDocument(IO.File.ReadAllLines(sPath))
                Case ".psm" : ActiveDocumentType = DocumentTypeConstants.igSheetMetalDocument
                Case ".asm" : ActiveDocumentType = DocumentTypeConstants.igAssemblyDocument
                Case ".dft" : ActiveDocumentType = DocumentTypeConstants.igDraftDocument
            End Select
        End Sub

        Public ReadOnly Property ActiveDocumentType As DocumentTypeConstants

        Public ReadOnly Property ActiveDocument As Object

        Public Property ScreenUpdating As Boolean
            Get
                Return bScreenUpdating
            End Get
            Set(value As Boolean)
                bScreenUpdating = value
                Console.WriteLine("ScreenUpdating = " & value)
            End Set
        End Property
    End Class
End Namespace
