Imports System.IO
Imports Xunit

''' <summary>The rules and error paths that "Make my UI!" rests on.</summary>
Public Class BuildRuleTests

    ''' <summary>
    ''' The toolbar pick maps to toolbars\SmallBar1280.xml, which is never laid, so the click lists
    ''' that path and still writes SkinDefinition.xml; that section then adds nothing, leaving 17
    ''' Null.xml where its 18 sections would otherwise give 18.
    ''' </summary>
    <Fact>
    Sub MissingPart_IsSkippedAndTheBuildGoesOn()
        OnUiThread(Sub()
                       LaySkinFolder()
                       ' Before driving the form, the test checks directly that
                       ' Module1.text_combine returns False for a target that does not exist and
                       ' creates no file there.
                       Dim target = Path.Combine(SkinFolder, "no such target.xml")
                       Assert.False(Module1.text_combine(Path.Combine(SkinFolder, "open.xml"), target))
                       Assert.False(File.Exists(target))
                       Using form As New Builder
                           form.Show()
                           ChooseNothing(form)
                           form.ToolBar.SelectedItem = "Small Bar"
                           form.Resolution.SelectedItem = "1280x720"
                           ' The message names the part that could not be joined by its path under
                           ' the skin folder, after a CRLF.
                           Assert.Equal("Done, but these parts could not be joined:" & vbCrLf & "toolbars\SmallBar1280.xml", ClickMakeMyUi(form))
                           Assert.Equal("[open.xml]" & Nulls(17) & "[end.xml]", File.ReadAllText(Path.Combine(SkinFolder, "SkinDefinition.xml")))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Only JackdawsToolbar1024.xml is laid, so Jackdaws at 800x600 must not take it: that choice
    ''' has no branch for this resolution and joins Null.xml like every other section, 18 in all.
    ''' </summary>
    <Fact>
    Sub ChoiceWithNoBranch_JoinsNullXml()
        OnUiThread(Sub()
                       LaySkinFolder("toolbars\JackdawsToolbar1024.xml")
                       Using form As New Builder
                           form.Show()
                           ChooseNothing(form)
                           form.ToolBar.SelectedItem = "Jackdaws"
                           form.Resolution.SelectedItem = "800x600"
                           Assert.Equal("[open.xml]" & Nulls(18) & "[end.xml]", MakeMyUi(form))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Equal output from two clicks shows that the second build rewrites SkinDefinition.xml instead
    ''' of appending to it.
    ''' </summary>
    <Fact>
    Sub SecondBuild_ReplacesTheFirst()
        OnUiThread(Sub()
                       LaySkinFolder("Mail\BrygardMail.xml")
                       Using form As New Builder
                           form.Show()
                           ChooseNothing(form)
                           form.Mail.SelectedItem = "Brygard"
                           Dim first = MakeMyUi(form)
                           Assert.Equal(first, MakeMyUi(form))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' With open.xml gone, the message mentions it, and once the form is disposed no
    ''' SkinDefinition.xml exists, so nothing was written.
    ''' </summary>
    <Fact>
    Sub WithoutOpenXml_TheClickSaysSoAndNothingIsBuilt()
        OnUiThread(Sub()
                       LaySkinFolder()
                       File.Delete(Path.Combine(SkinFolder, "open.xml"))
                       Using form As New Builder
                           form.Show()
                           Assert.Contains("open.xml", ClickMakeMyUi(form))
                       End Using
                       Assert.False(File.Exists(Path.Combine(SkinFolder, "SkinDefinition.xml")))
                   End Sub)
    End Sub

End Class
