' Builds a PostScript page-feature script from the form's checkboxes and text boxes and writes it
' to a file the user picks. Each checkbox handler flips the visibility of its preview pictures
' rather than reading the checkbox. The preview therefore stays in step only because every preview
' picture starts hidden and each change flips it exactly once. CreateFeature turns the checkbox
' states into PostScript boolean words held in fields, then joins them with the text-box values
' into FeatureText, which the Save handler writes after calling it. ResetForm clears the
' checkboxes, which raises the same handlers and hides any shown preview marks.


Public Class Form1

    ''' <summary>
    ''' Whole script text; set by CreateFeature and read by CreateButton_Click, so it holds nothing
    ''' until CreateFeature first runs.
    ''' </summary>
    Dim FeatureText As String
    ''' <summary>
    ''' This field and the ones below hold the literal PostScript words "true" or "false" for each
    ''' option, refreshed on every CreateFeature call.
    ''' </summary>
    Dim CropState As String
    Dim RegState As String
    Dim ColourBarState As String
    Dim ProgressivesState As String
    Dim PlateNameState As String
    ''' <summary>
    ''' Final line of the PostScript dictionary, which names the imposition procset that initialises
    ''' the marks; the RIP version radio buttons choose it.
    ''' </summary>
    Dim ClosingLine As String
    Dim JobNameState As String

    '*******************
    Public Function ResetForm() As Single
        ' Unchecking raises CheckedChanged only for boxes that were checked, so exactly the shown
        ' preview pictures toggle back to hidden. Numeric defaults below reach the text boxes
        ' through implicit conversion to String.
        CropMarks.Checked = False
        RegisterMarks.Checked = False
        ColourBars.Checked = False
        Progressives.Checked = False
        JobName.Checked = False
        PlateName.Checked = False
        ScreeningInfo.Checked = False
        FixedText.Text = "Plate Marks Created by ZENDADOR Harlequin Crop Marks Editor"
        Version55.Checked = True
        Bleed.Text = 5
        CropSpace.Text = 10
        LabelSize.Text = 9
        CropWeight.Text = 0.15
        CropClearance.Text = 2
    End Function

    '***************************
    Public Function CreateFeature() As Single
        ' Each checkbox maps to the matching Show key in the script, for example a checked
        ' CropMarks writes "/ShowCropMarks true".
        If CropMarks.Checked = True Then
            CropState = "true"
        Else
            CropState = "false"
        End If
        If RegisterMarks.Checked = True Then
            RegState = "true"
        Else
            RegState = "false"
        End If
        If ColourBars.Checked = True Then
            ColourBarState = "true"
        Else
            ColourBarState = "false"
        End If
        If Progressives.Checked = True Then
            ProgressivesState = "true"
        Else
            ProgressivesState = "false"
        End If
        If PlateName.Checked = True Then
            PlateNameState = "true"
        Else
            PlateNameState = "false"
        End If
        If JobName.Checked = True Then
            JobNameState = "true"
        Else
            JobNameState = "false"
        End If
        '*****************
        If Version55.Checked = False Then
            ' "5.3 or lower" selected, so the older HqnImpose procset is used; any other choice
            ' uses HqnImpose2.
            ClosingLine = ">> /HqnImpose /ProcSet findresource /HqnInitImpose get exec"
        Else
            ClosingLine = ">> /HqnImpose2 /ProcSet findresource /HqnInitImpose get exec"
        End If
        ' Text-box values are inserted as typed. The mm procedure defined in the script converts
        ' millimetres to points, so CropSpace 10 becomes 10 × 72 / 25.4 ≈ 28.35 pt. LabelSize and
        ' CropRule carry no mm suffix and so stay in points, 9 and 0.15 by default.
        FeatureText = "%!PS-Adobe-3.0" & vbCrLf & "% Crop and Plate Mark Script for Harlequin RIPs" & vbCrLf & "% Created by the ZENDADOR Crop Marks Editor Copyright (c) Elrelor Solutions Ltd 2003 info@cropmarks-tool.example" & vbCrLf & "% uses HqnImpose features of the Harlequin RIP which are Copyright (c) 1993 - 2003 Harlequin Limited" & vbCrLf & vbCrLf & "/mm { 72 mul 25.4 div } bind def" & vbCrLf & "<< /CropMarks true" & vbCrLf & "/ShowCropMarks " & CropState & vbCrLf & "/ShowRegisterMarks " & RegState & vbCrLf & "/ShowWedges " & ColourBarState & vbCrLf & "/ShowProgressives " & ProgressivesState & vbCrLf & "/ShowSepNames " & PlateNameState & vbCrLf & "/ShowJobName " & JobNameState & vbCrLf & "/CropSpace " & CropSpace.Text & " mm" & vbCrLf & "/Bleed " & Bleed.Text & " mm" & vbCrLf & "/CropClearance " & CropClearance.Text & " mm" & vbCrLf & "/LabelSize " & LabelSize.Text & vbCrLf & "/CropRule " & CropWeight.Text & vbCrLf & ClosingLine & vbCrLf & "%%EOF"
    End Function

    '*******************
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Start of "Main" subroutine
    <STAThread()> _
    Shared Sub Main()
        ' STAThread lets the form and its common dialogs, such as the save dialog, run on a
        ' single-threaded apartment; Run returns when the form closes.
        Application.Run(New Form1)

    End Sub

    '*******************
    Private Sub JobName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobName.CheckedChanged

        ' One checkbox drives both the job-name picture and the time picture, each flipped on its
        ' own.
        If JobNameLabel.Visible = False Then
            JobNameLabel.Visible = True
        Else
            JobNameLabel.Visible = False
        End If

        If TimeLabel.Visible = False Then
            TimeLabel.Visible = True
        Else
            TimeLabel.Visible = False
        End If

    End Sub
    '*******************
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub
    '*******************

    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        ' Clear button; restores the defaults and, through the CheckedChanged handlers, hides any
        ' preview marks that were showing.
        ResetForm()
    End Sub
    '*******************

    Private Sub HButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HButton.Click
        MsgBox("Hello This is the Help System")
    End Sub
    '*******************


    Private Sub RegisterMarks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterMarks.CheckedChanged

        ' All four register-mark pictures flip together, so they stay either all shown or all
        ' hidden.
        If RightReg.Visible = False Then
            RightReg.Visible = True
        Else
            RightReg.Visible = False
        End If

        If LeftReg.Visible = False Then
            LeftReg.Visible = True
        Else
            LeftReg.Visible = False
        End If

        If TopReg.Visible = False Then
            TopReg.Visible = True
        Else
            TopReg.Visible = False
        End If

        If BottomReg.Visible = False Then
            BottomReg.Visible = True
        Else
            BottomReg.Visible = False
        End If

    End Sub
    '**************************

    Private Sub CropMarks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CropMarks.CheckedChanged

        ' Same toggle pattern for the four corner crop-mark pictures.
        If TLCrop.Visible = False Then
            TLCrop.Visible = True
        Else
            TLCrop.Visible = False
        End If

        If TRCrop.Visible = False Then
            TRCrop.Visible = True
        Else
            TRCrop.Visible = False
        End If

        If BRCrop.Visible = False Then
            BRCrop.Visible = True
        Else
            BRCrop.Visible = False
        End If

        If BLCrop.Visible = False Then
            BLCrop.Visible = True
        Else
            BLCrop.Visible = False
        End If

    End Sub
    '**************************

    Private Sub ColourBars_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColourBars.CheckedChanged

        ' Cyan, magenta, yellow and black wedge pictures flip together to preview the colour bars.
        If CWedge.Visible = False Then
            CWedge.Visible = True
        Else
            CWedge.Visible = False
        End If

        If MWedge.Visible = False Then
            MWedge.Visible = True
        Else
            MWedge.Visible = False
        End If

        If YWedge.Visible = False Then
            YWedge.Visible = True
        Else
            YWedge.Visible = False
        End If

        If KWedge.Visible = False Then
            KWedge.Visible = True
        Else
            KWedge.Visible = False
        End If

    End Sub
    '**************************

    Private Sub Progressives_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Progressives.CheckedChanged
        ' A single picture stands for the progressives strip in the preview.
        If Prog.Visible = False Then
            Prog.Visible = True
        Else
            Prog.Visible = False
        End If
    End Sub
    '**************************

    Private Sub DateTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TimeLabel.Visible = False Then
            TimeLabel.Visible = True
        Else
            TimeLabel.Visible = False
        End If
    End Sub
    '**************************
    Private Sub PlateName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlateName.CheckedChanged
        ' Shows or hides the plate-name picture at the bottom of the preview.
        If ColorLabel.Visible = False Then
            ColorLabel.Visible = True
        Else
            ColorLabel.Visible = False
        End If
    End Sub

    '**************************
    Private Sub ScreeningInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreeningInfo.CheckedChanged
        ' Shows or hides the screening-information picture below the page outline.
        If ScreeningLabel.Visible = False Then
            ScreeningLabel.Visible = True
        Else
            ScreeningLabel.Visible = False
        End If
    End Sub

    Private Sub CreateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateButton.Click
        ' Rebuilds FeatureText from the current form state first, so the saved file matches what
        ' is on screen.
        CreateFeature()

        SaveFileDialog1.Filter = "Page Features (*.*)|*.*"                  ' open save dialog box with desired filter settings -*.*
        Dim result As DialogResult = SaveFileDialog1.ShowDialog()           ' show save dialog box in operating system
        If result = DialogResult.OK AndAlso Not SaveFileDialog1.FileName = "" Then ' open file if name is not empty

            ' File number 1 is a VB file handle; Output mode creates the file or overwrites an
            ' existing one.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)          ' open file for output
            ' PrintLine adds a line ending, so the file finishes with a newline after %%EOF.
            PrintLine(1, FeatureText)                                   ' Start of writing formatted lines to file

            FileClose(1)                                                    ' close the file
        End If                                                              ' end, nothing is saved if no name is given.
    End Sub
End Class
