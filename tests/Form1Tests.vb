Imports System.IO
Imports System.Windows.Forms
Imports ShowHideRESurfaces
Imports Xunit

' Drives the real Form1 on the Solid Edge stand-in, which prints each change that Form1 asks of it.
Public Class Form1Tests

    Private ReadOnly swAsked As New StringWriter

    Public Sub New()
        Dim sPart = Path.Combine(Path.GetTempPath, "ShowHideRESurfaces.Tests.par")
        ' Each line becomes one feature; the two planar names let the planar check box be tested
        ' against more than one feature.
        File.WriteAllLines(sPart, {"planar_1", "Plane 2", "Cylindrical 1", "Spherical 1", "Conical 1", "BSpline 1"})
        ' GetActiveObject only finds Solid Edge when this variable is set, and the .par extension
        ' makes the file a part document.
        Environment.SetEnvironmentVariable("SOLIDEDGE_DOCUMENT", sPart)
        Console.SetOut(swAsked)
    End Sub

    Private Function Asked() As String()
        ' Splitting on both CR and LF and dropping empty entries turns each CRLF line ending into
        ' a single break.
        Dim asLines = swAsked.ToString.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Clearing after reading makes each call return only the requests made since the previous
        ' call.
        swAsked.GetStringBuilder.Clear()
        Return asLines
    End Function

    <Fact>
    Public Sub StartOnPartTurnsRedrawOffUntilClosedAndChangesNoFeature()
        Using frm As New Form1
            Assert.Empty(Asked)
            frm.Show()
            Assert.Equal({"ScreenUpdating = False"}, Asked)
            frm.Close()
            Assert.Equal({"ScreenUpdating = True"}, Asked)
        End Using
    End Sub

    <Theory>
    <InlineData("chkPlanar", "planar_1", "Plane 2")>
    <InlineData("chkCylindrical", "Cylindrical 1")>
    <InlineData("chkSpherical", "Spherical 1")>
    <InlineData("chkConical", "Conical 1")>
    <InlineData("chkBSpline", "BSpline 1")>
    Public Sub CheckBoxHidesAndShowsOnlyItsKind(sBox As String, ParamArray asNames As String())
        Using frm As New Form1
            frm.Show()
            Dim chk = CType(frm.Controls(sBox), CheckBox)
            For Each bChecked In {False, True}
                ' Discards earlier output, such as the ScreenUpdating = False from Show.
                Asked()
                chk.Checked = bChecked
                Dim asExpected = asNames.Select(Function(sName) $"{sName}: Visible = {bChecked}")
                ' The expected features come in file order and are followed by redraw being turned
                ' back on; unchecking chkPlanar gives "planar_1: Visible = False", "Plane 2:
                ' Visible = False", "ScreenUpdating = True".
                Assert.Equal(asExpected.Concat({"ScreenUpdating = True"}), Asked)
            Next
        End Using
    End Sub
End Class
