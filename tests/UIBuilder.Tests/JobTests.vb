Imports System.Windows.Forms
Imports Xunit

''' <summary>One test for each job of the builder, through the program's own code.</summary>
Public Class JobTests

    ''' <summary>
    ''' WhenOpen's timer fires inside the message loop of app.Run, records the visible form and the
    ''' application's main form, then closes it; closing the main form ends Run, so the asserts
    ''' below run after the loop.
    ''' </summary>
    <Fact>
    Sub Start_RunsTheApplicationWithTheBuilderAsMainForm()
        OnUiThread(Sub()
                       Dim app As New Global.UIBuilder.My.MyApplication
                       Dim shown As Form = Nothing, main As Form = Nothing
                       WhenOpen(Function(f) f.Visible, Sub(f)
                                                           shown = f
                                                           main = app.ApplicationContext.MainForm
                                                           f.Close()
                                                       End Sub)
                       app.Run(New String() {})
                       Assert.IsType(Of Builder)(main)
                       Assert.Same(main, shown)
                       Assert.Equal("Ui Builder", shown.Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Four parts are laid and picked, and the expected text traces the section order: toolbar and
    ''' player vitals first, seven sections with no pick, dressing, seven more, skirmish, then
    ''' end.xml, so 18 sections lie between open and end.
    ''' </summary>
    <Fact>
    Sub MakeMyUi_JoinsThePickedPartsInSectionOrderBetweenOpenAndEnd()
        OnUiThread(Sub()
                       LaySkinFolder("toolbars\SmallBar1280.xml", "Vitals\ThinPlayerVitals.xml", "Dressup\bdrx1024x768.xml", "Skirmish\WorldJoin.xml")
                       Using form As New Builder
                           form.Show()
                           ChooseNothing(form)
                           form.ToolBar.SelectedItem = "Small Bar"
                           ' The toolbar file depends on name and resolution together: Small Bar
                           ' at 1280x720 joins SmallBar1280.xml.
                           form.Resolution.SelectedItem = "1280x720"
                           form.PlayerVit.SelectedItem = "Thin"
                           ' For BDRX, the separate BDRXRes pick of 1024x768 selects
                           ' Dressup\bdrx1024x768.xml.
                           form.Dressing.SelectedItem = "BDRX"
                           form.BDRXRes.SelectedItem = "1024x768"
                           form.Skirmish.Checked = True
                           Assert.Equal("[open.xml][toolbars\SmallBar1280.xml][Vitals\ThinPlayerVitals.xml]" &
                                        Nulls(7) & "[Dressup\bdrx1024x768.xml]" &
                                        Nulls(7) & "[Skirmish\WorldJoin.xml][end.xml]",
                                        MakeMyUi(form))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' NotSame compares image references, so the test only shows that a new image was set on each
    ''' change, not which picture it is.
    ''' </summary>
    <Fact>
    Sub Preview_APickChangesThePictureBesideIt()
        OnUiThread(Sub()
                       Using form As New Builder
                           form.Show()
                           form.Bags.SelectedItem = "Default"
                           Dim bags = form.BagImageBox.Image
                           form.Bags.SelectedItem = "Sexy"
                           Assert.NotNull(form.BagImageBox.Image)
                           Assert.NotSame(bags, form.BagImageBox.Image)

                           Dim frame = form.FrameImageBox.Image
                           ' Toggling Box rather than setting it makes this a change from whatever
                           ' state the form starts in.
                           form.Box.Checked = Not form.Box.Checked
                           Assert.NotNull(form.FrameImageBox.Image)
                           Assert.NotSame(frame, form.FrameImageBox.Image)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The choice is made inside the running application and the form is closed, which ends Run and
    ''' shuts the application down; Reload then rereads the saved settings, and a new Builder must
    ''' show Firefern in Mail.
    ''' </summary>
    <Fact>
    Sub Choices_AreSavedAtShutdownAndBackAtTheNextStart()
        OnUiThread(Sub()
                       WhenOpen(Function(f) f.Visible, Sub(f)
                                                           CType(f, Builder).Mail.SelectedItem = "Firefern"
                                                           f.Close()
                                                       End Sub)
                       ' This runs the project's shared application, not a fresh instance as in
                       ' the start test.
                       Global.UIBuilder.My.MyProject.Application.Run(New String() {})
                       Global.UIBuilder.My.MySettings.Default.Reload()
                       Using form As New Builder
                           Assert.Equal("Firefern", form.Mail.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The About button opens the dialog modally, so WhenOpen matches on Modal and clicks OK from
    ''' within that dialog's loop; PerformClick on the builder returns only after the dialog closes.
    ''' </summary>
    <Fact>
    Sub About_OpensModallyOverTheBuilderAndOkClosesIt()
        OnUiThread(Sub()
                       Using form As New Builder
                           form.Show()
                           Dim about As About = Nothing
                           WhenOpen(Function(f) f.Modal, Sub(f)
                                                             about = CType(f, About)
                                                             about.OKButton.PerformClick()
                                                         End Sub)
                           form.About.PerformClick()
                           Assert.NotNull(about)
                           ' After OK the dialog must be hidden, and its version label must still
                           ' hold the application's version string set on load.
                           Assert.False(about.Visible)
                           Assert.Contains(Global.UIBuilder.My.MyProject.Application.Info.Version.ToString, about.VersionLabel.Text)
                       End Using
                   End Sub)
    End Sub

End Class
