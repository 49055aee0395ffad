' Attaches to an already running Solid Edge session, requires the active document to be a part,
' and keeps that part's edge bar feature collection. Each of five checkboxes then shows or hides
' the features whose edge bar name starts with its own four-letter prefix. bInit is set only after
' setup succeeds, so checkbox events raised earlier do nothing. Redraw is switched off at load and
' turned back on after each toggle and at close.
Imports SolidEdgeFramework
Imports SolidEdgePart

Public Class Form1

    Private seApp As SolidEdgeFramework.Application = Nothing
    Private seDoc As SolidEdgePart.PartDocument = Nothing
    Private seCCs As SolidEdgePart.CopyConstructions = Nothing
    Private seFs As SolidEdgePart.EdgebarFeatures = Nothing
    ''' <summary>
    ''' Guards every CheckedChanged handler until Form1_Load has gathered seApp and seFs.
    ''' </summary>
    Private bInit As Boolean = False

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With errors suppressed, a failed GetActiveObject leaves seApp as Nothing instead of
        ' throwing, which the next check turns into a message and an immediate End.
        On Error Resume Next
        seApp = CType(Runtime.InteropServices.Marshal.GetActiveObject("SolidEdge.Application"), SolidEdgeFramework.Application)
        If seApp Is Nothing Then MessageBox.Show("Solid Edge should be running.") : End
        If seApp.ActiveDocumentType <> DocumentTypeConstants.igPartDocument Then MessageBox.Show("Works in a Part document.") : End
        seDoc = seApp.ActiveDocument
        seFs = seDoc.DesignEdgebarFeatures
        If seFs Is Nothing Then MessageBox.Show("Works in a Part document.") : End
        ' Redraw stays off until the first checkbox change, or closing the window, turns it back on.
        seApp.ScreenUpdating = False
        bInit = True

    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Restores redraw even when no checkbox was ever changed.
        seApp.ScreenUpdating = True
    End Sub

    Private Sub chkPlanar_CheckedChanged(sender As Object, e As EventArgs) Handles chkPlanar.CheckedChanged
        If bInit Then
            For Each seF In seFs
                ' The name is upper-cased before matching, so "Planar 3" becomes "PLANAR 3",
                ' matches "PLAN", and takes the checkbox state.
                If seF.EdgebarName.ToUpper.StartsWith("PLAN") Then
                    seF.Visible = chkPlanar.Checked
                End If
            Next
            ' After this first toggle redraw stays on, so later handlers run with it already
            ' enabled.
            seApp.ScreenUpdating = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the planar handler; features matching none of the five prefixes are never
    ''' changed.
    ''' </summary>
    Private Sub chkCylindrical_CheckedChanged(sender As Object, e As EventArgs) Handles chkCylindrical.CheckedChanged
        If bInit Then
            For Each seF In seFs
                If seF.EdgebarName.ToUpper.StartsWith("CYLI") Then
                    seF.Visible = chkCylindrical.Checked
                End If
            Next
            seApp.ScreenUpdating = True
        End If
    End Sub

    Private Sub chkSpherical_CheckedChanged(sender As Object, e As EventArgs) Handles chkSpherical.CheckedChanged
        If bInit Then
            For Each seF In seFs
                If seF.EdgebarName.ToUpper.StartsWith("SPHE") Then
                    seF.Visible = chkSpherical.Checked
                End If
            Next
            seApp.ScreenUpdating = True
        End If
    End Sub

    Private Sub chkConical_CheckedChanged(sender As Object, e As EventArgs) Handles chkConical.CheckedChanged
        If bInit Then
            For Each seF In seFs
                If seF.EdgebarName.ToUpper.StartsWith("CONI") Then
                    seF.Visible = chkConical.Checked
                End If
            Next
            seApp.ScreenUpdating = True
        End If

    End Sub

    Private Sub chkBSpline_CheckedChanged(sender As Object, e As EventArgs) Handles chkBSpline.CheckedChanged
        If bInit Then
            For Each seF In seFs
                If seF.EdgebarName.ToUpper.StartsWith("BSPL") Then
                    seF.Visible = chkBSpline.Checked
                End If
            Next
            seApp.ScreenUpdating = True
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.zenrilio.com/index.htm")
    End Sub
End Class
