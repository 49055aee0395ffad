' Stand-in for Solid Edge's part document and its features (SolidEdgePart), which can't be had off
' Windows: each non-blank line of the part file is the name of one design edgebar feature.
Namespace SolidEdgePart

    Public Class PartDocument

        Friend Sub New(asLines As String())
            DesignEdgebarFeatures = New EdgebarFeatures(asLines)
        End Sub

        Public ReadOnly Property DesignEdgebarFeatures As EdgebarFeatures
    End Class

    ' Enumerable without an item type, as Solid Edge's collection is, so a For Each over it is late-bound.
    Public Class EdgebarFeatures
        Implements IEnumerable

        Private ReadOnly seFeatures As New List(Of EdgebarFeature)

        Friend Sub New(asNames As String())
            For Each sName In asNames
                If sName.Trim <> "" Then seFeatures.Add(New EdgebarFeature(sName.Trim))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return seFeatures.GetEnumerator
        End Function
    End Class

    Public Class EdgebarFeature

        Private bVisible As Boolean = True

        Friend Sub New(sName As String)
            EdgebarName = sName
        End Sub

        Public ReadOnly Property EdgebarName As String

        Public Property Visible As Boolean
            Get
                Return bVisible
            End Get
            Set(value As Boolean)
                bVisible = value
                Console.WriteLine(EdgebarName & ": Visible = " & value)
            End Set
        End Property
    End Class

    Public Class CopyConstructions
    End Class
End Namespace
