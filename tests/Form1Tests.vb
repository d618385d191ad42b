' Drives a shown Form1 by its controls' names, as a user drives the window.
Public Class Form1Tests

    ''' <summary>
    ''' Finds the first control with this name anywhere in the form's nested containers and returns
    ''' it as Object, so callers use late-bound Checked, Text and PerformClick; an unknown name
    ''' throws because index 0 does not exist.
    ''' </summary>
    Private Shared Function Control(form As Form1, name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function NewForm() As Form1
        Dim form As New Form1
        ' The form is shown because a WinForms control's Visible reads false while its form is
        ' hidden, which would make the visibility assertions meaningless.
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Maps each option checkbox name to the preview controls that its check state should show or
    ''' hide.
    ''' </summary>
    Private Shared ReadOnly Pictures As New Dictionary(Of String, String()) From {
        {"CropMarks", {"TLCrop", "TRCrop", "BRCrop", "BLCrop"}},
        {"RegisterMarks", {"RightReg", "LeftReg", "TopReg", "BottomReg"}},
        {"ColourBars", {"CWedge", "MWedge", "YWedge", "KWedge"}},
        {"Progressives", {"Prog"}},
        {"JobName", {"JobNameLabel", "TimeLabel"}},
        {"PlateName", {"ColorLabel"}},
        {"ScreeningInfo", {"ScreeningLabel"}}}

    <Fact>
    Public Sub EachCheckboxShowsAndHidesItsPreviewPictures()
        Using form = NewForm()
            For Each box In Pictures.Keys
                ' Setting True before False tests both transitions, whatever the box's starting
                ' state.
                For Each state In {True, False}
                    Control(form, box).Checked = state
                    For Each picture In Pictures(box)
                        Assert.True(state = Control(form, picture).Visible, box & " " & state & ": " & picture)
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClearRestoresDefaultsAndHidesShownPictures()
        Using form = NewForm()
            For Each box In Pictures.Keys
                Control(form, box).Checked = True
            Next
            ' These non-default values and the options checked above make the later assertions
            ' prove that NewButton reset them.
            Control(form, "Bleed").Text = "7"
            Control(form, "CropWeight").Text = "1"
            Control(form, "Version53").Checked = True
            Control(form, "NewButton").PerformClick()
            For Each box In Pictures.Keys
                Assert.False(Control(form, box).Checked, box)
                For Each picture In Pictures(box)
                    Assert.False(Control(form, picture).Visible, picture)
                Next
            Next
            Assert.Equal("5", Control(form, "Bleed").Text)
            Assert.Equal("0.15", Control(form, "CropWeight").Text)
            Assert.True(Control(form, "Version55").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub SaveScriptFollowsOptionsValuesAndRipVersion()
        Using form = NewForm()
            Control(form, "CropMarks").Checked = True
            Control(form, "JobName").Checked = True
            Control(form, "CropSpace").Text = "12"
            ' Each call regenerates the script and reads the private FeatureText field by
            ' reflection, so renaming that field makes this test fail.
            Dim script = Function()
                             form.CreateFeature()
                             Return GetType(Form1).GetField("FeatureText", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
                         End Function
            Dim lines As String() = Split(script(), vbCrLf)
            Assert.Equal("%!PS-Adobe-3.0", lines(0))
            ' The six lines after the header are skipped; CropSpace follows the typed 12, and the
            ' closing procset names HqnImpose2 while Version55 is selected.
            Assert.Equal({"<< /CropMarks true", "/ShowCropMarks true", "/ShowRegisterMarks false", "/ShowWedges false",
                          "/ShowProgressives false", "/ShowSepNames false", "/ShowJobName true", "/CropSpace 12 mm",
                          "/Bleed 4 mm", "/CropClearance 2 mm", "/LabelSize 9", "/CropRule 0.15",
                          ">> /HqnImpose2 /ProcSet findresource /HqnInitImpose get exec", "%%EOF"}, lines.Skip(6))
            ' Choosing Version53 must switch the final procset name to HqnImpose on the next
            ' generation.
            Control(form, "Version53").Checked = True
            Assert.EndsWith(vbCrLf & ">> /HqnImpose /ProcSet findresource /HqnInitImpose get exec" & vbCrLf & "%%EOF", script())
        End Using
    End Sub
End Class
