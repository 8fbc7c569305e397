' Builds a skin definition file in a fixed folder under My Documents from choices made on this
' form. Button1_Click first overwrites SkinDefinition.xml with open.xml. It then passes one part
' file per UI area, in a fixed order, to text_combine, and finishes with end.xml. Parts that
' text_combine reports as not joined are collected and listed in the closing message. The other
' handlers only swap preview images when a combo box or check box changes, and FormClosing pushes
' the bound control values into My.MySettings.
Imports System.IO
Public Class Builder

    ''' <summary>
    ''' Builds the output in three stages. The first write replaces the file, every middle call
    ''' hands text_combine one part, and end.xml always comes last. Moving the first write later, or
    ''' putting any part call after the end.xml call, changes the order of the text in skinFile.
    ''' Each area resets partFile to "Null.xml" before checking its control. So each area makes one
    ''' text_combine call whether or not the user picked anything for it. Choices are matched
    ''' against the exact item text of each control, so renaming an item in the designer means
    ''' changing the matching string here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Holds a bare file name, not a path. It is joined to folder for the first write and for
        ' every text_combine call, so all parts go into the same file.
        Dim skinFile As String
        ' Holds a path relative to folder, such as "toolbars\SmallBar800.xml". That relative form
        ' is also what appears in the failure list.
        Dim partFile As String
        ' Every part that text_combine could not join, one per line, for the closing message.
        Dim notJoined As String = ""
        ' Ends in a backslash, so plain concatenation with a relative name such as
        ' "Vitals\Champ.xml" forms a valid path. The output file, open.xml, end.xml and every part
        ' file are all looked up under this one folder.
        Dim folder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\The Lord of the Rings Online\ui\skins\MyUi\"
        skinFile = "SkinDefinition.xml"
        ' Append is False, so this replaces the output of any earlier run. It must come before
        ' every text_combine call, since they all target the same skinFile. If open.xml or the
        ' folder is missing, nothing is built and the error is shown.
        Try
            My.Computer.FileSystem.WriteAllText(folder & skinFile, File.ReadAllText(folder & "open.xml"), False)
        Catch ex As IOException
            ' Because of the Exit Sub that follows, a failure here means no text_combine call runs
            ' and the "Done!" message is never shown.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        'Toolbar Resources
        partFile = "Null.xml"
        ' The two DaimonUI Universal toolbars each use a single file whatever the resolution. The
        ' other toolbar styles also need Resolution.Text, and a style or resolution not listed
        ' leaves partFile as "Null.xml".
        If ToolBar.Text = "DaimonUI Universal MOM" Then
            partFile = "toolbars\dmnuiuniMOM.xml"
        ElseIf ToolBar.Text = "DaimonUI Universal SOM" Then
            partFile = "toolbars\dmnuiuniSOM.xml"
        ElseIf ToolBar.Text = "Small Bar" Then
            ' The file name carries only the screen width, so two heights of the same width share
            ' a file. For example, 1280x720 and 1280x1024 both give "toolbars\SmallBar1280.xml",
            ' and 1920x1080 and 1920x1200 both give SmallBar1920.xml.
            If Resolution.Text = "800x600" Then
                partFile = "toolbars\SmallBar800.xml"
            ElseIf Resolution.Text = "1024x768" Then
                partFile = "toolbars\SmallBar1024.xml"
            ElseIf Resolution.Text = "1152x768" Then
                partFile = "toolbars\SmallBar1152.xml"
            ElseIf Resolution.Text = "1280x720" Then
                partFile = "toolbars\SmallBar1280.xml"
            ElseIf Resolution.Text = "1280x1024" Then
                partFile = "toolbars\SmallBar1280.xml"
            ElseIf Resolution.Text = "1366x768" Then
                partFile = "toolbars\SmallBar1366.xml"
            ElseIf Resolution.Text = "1440x900" Then
                partFile = "toolbars\SmallBar1440.xml"
            ElseIf Resolution.Text = "1600x900" Then
                partFile = "toolbars\SmallBar1600.xml"
            ElseIf Resolution.Text = "1680x1024" Then
                partFile = "toolbars\SmallBar1680.xml"
            ElseIf Resolution.Text = "1680x1050" Then
                partFile = "toolbars\SmallBar1680.xml"
            ElseIf Resolution.Text = "1920x1080" Then
                partFile = "toolbars\SmallBar1920.xml"
            ElseIf Resolution.Text = "1920x1200" Then
                partFile = "toolbars\SmallBar1920.xml"
            ElseIf Resolution.Text = "2048x1080" Then
                partFile = "toolbars\SmallBar2048.xml"
            ElseIf Resolution.Text = "2048x1536" Then
                partFile = "toolbars\SmallBar2048.xml"
            ElseIf Resolution.Text = "2560x1600" Then
                partFile = "toolbars\SmallBar2560.xml"
            ElseIf Resolution.Text = "2560x2048" Then
                partFile = "toolbars\SmallBar2560.xml"
            End If
        ElseIf ToolBar.Text = "Jackdaws" Then
            ' This style has no 800x600 branch, so choosing Jackdaws at 800x600 leaves "Null.xml"
            ' as the toolbar part.
            If Resolution.Text = "1024x768" Then
                partFile = "toolbars\JackdawsToolbar1024.xml"
            ElseIf Resolution.Text = "1152x768" Then
                partFile = "toolbars\JackdawsToolbar1152.xml"
            ElseIf Resolution.Text = "1280x720" Then
                partFile = "toolbars\JackdawsToolbar1280.xml"
            ElseIf Resolution.Text = "1280x1024" Then
                partFile = "toolbars\JackdawsToolbar1280.xml"
            ElseIf Resolution.Text = "1366x768" Then
                partFile = "toolbars\JackdawsToolbar1366.xml"
            ElseIf Resolution.Text = "1440x900" Then
                partFile = "toolbars\JackdawsToolbar1440.xml"
            ElseIf Resolution.Text = "1600x900" Then
                partFile = "toolbars\JackdawsToolbar1600.xml"
            ElseIf Resolution.Text = "1680x1024" Then
                partFile = "toolbars\JackdawsToolbar1680.xml"
            ElseIf Resolution.Text = "1680x1050" Then
                partFile = "toolbars\JackdawsToolbar1680.xml"
            ElseIf Resolution.Text = "1920x1080" Then
                partFile = "toolbars\JackdawsToolbar1920.xml"
            ElseIf Resolution.Text = "1920x1200" Then
                partFile = "toolbars\JackdawsToolbar1920.xml"
            ElseIf Resolution.Text = "2048x1080" Then
                partFile = "toolbars\JackdawsToolbar2048.xml"
            ElseIf Resolution.Text = "2048x1536" Then
                partFile = "toolbars\JackdawsToolbar2048.xml"
            ElseIf Resolution.Text = "2560x1600" Then
                partFile = "toolbars\JackdawsToolbar2560.xml"
            ElseIf Resolution.Text = "2560x2048" Then
                partFile = "toolbars\JackdawsToolbar2560.xml"
            End If
        ElseIf ToolBar.Text = "Arty Bar, 0ne row" Then
            ' Arty Bar file names are "Toolbar", then the row count as a digit, then the width.
            ' For example, one row at 1366x768 gives Toolbar11366.xml, and two rows at 800x600
            ' gives Toolbar2800.xml. The item text compared above must match the combo item
            ' exactly, including the "0ne" spelling.
            If Resolution.Text = "800x600" Then
                partFile = "toolbars\Toolbar1800.xml"
            ElseIf Resolution.Text = "1024x768" Then
                partFile = "toolbars\Toolbar11024.xml"
            ElseIf Resolution.Text = "1152x768" Then
                partFile = "toolbars\Toolbar11152.xml"
            ElseIf Resolution.Text = "1280x720" Then
                partFile = "toolbars\Toolbar11280.xml"
            ElseIf Resolution.Text = "1280x1024" Then
                partFile = "toolbars\Toolbar11280.xml"
            ElseIf Resolution.Text = "1366x768" Then
                partFile = "toolbars\Toolbar11366.xml"
            ElseIf Resolution.Text = "1440x900" Then
                partFile = "toolbars\Toolbar11440.xml"
            ElseIf Resolution.Text = "1600x900" Then
                partFile = "toolbars\Toolbar11600.xml"
            ElseIf Resolution.Text = "1680x1024" Then
                partFile = "toolbars\Toolbar11680.xml"
            ElseIf Resolution.Text = "1680x1050" Then
                partFile = "toolbars\Toolbar11680.xml"
            ElseIf Resolution.Text = "1920x1080" Then
                partFile = "toolbars\Toolbar11920.xml"
            ElseIf Resolution.Text = "1920x1200" Then
                partFile = "toolbars\Toolbar11920.xml"
            ElseIf Resolution.Text = "2048x1080" Then
                partFile = "toolbars\Toolbar12048.xml"
            ElseIf Resolution.Text = "2048x1536" Then
                partFile = "toolbars\Toolbar12048.xml"
            ElseIf Resolution.Text = "2560x1600" Then
                partFile = "toolbars\Toolbar12560.xml"
            ElseIf Resolution.Text = "2560x2048" Then
                partFile = "toolbars\Toolbar12560.xml"
            End If
        ElseIf ToolBar.Text = "Arty Bar, Two Rows" Then
            ' The same width-to-file scheme as the one-row bar, with row digit 2. For example,
            ' 2560x2048 gives Toolbar22560.xml.
            If Resolution.Text = "800x600" Then
                partFile = "toolbars\Toolbar2800.xml"
            ElseIf Resolution.Text = "1024x768" Then
                partFile = "toolbars\Toolbar21024.xml"
            ElseIf Resolution.Text = "1152x768" Then
                partFile = "toolbars\Toolbar21152.xml"
            ElseIf Resolution.Text = "1280x720" Then
                partFile = "toolbars\Toolbar21280.xml"
            ElseIf Resolution.Text = "1280x1024" Then
                partFile = "toolbars\Toolbar21280.xml"
            ElseIf Resolution.Text = "1366x768" Then
                partFile = "toolbars\Toolbar21366.xml"
            ElseIf Resolution.Text = "1440x900" Then
                partFile = "toolbars\Toolbar21440.xml"
            ElseIf Resolution.Text = "1600x900" Then
                partFile = "toolbars\Toolbar21600.xml"
            ElseIf Resolution.Text = "1680x1024" Then
                partFile = "toolbars\Toolbar21680.xml"
            ElseIf Resolution.Text = "1680x1050" Then
                partFile = "toolbars\Toolbar21680.xml"
            ElseIf Resolution.Text = "1920x1080" Then
                partFile = "toolbars\Toolbar21920.xml"
            ElseIf Resolution.Text = "1920x1200" Then
                partFile = "toolbars\Toolbar21920.xml"
            ElseIf Resolution.Text = "2048x1080" Then
                partFile = "toolbars\Toolbar22048.xml"
            ElseIf Resolution.Text = "2048x1536" Then
                partFile = "toolbars\Toolbar22048.xml"
            ElseIf Resolution.Text = "2560x1600" Then
                partFile = "toolbars\Toolbar22560.xml"
            ElseIf Resolution.Text = "2560x2048" Then
                partFile = "toolbars\Toolbar22560.xml"
            End If
        ElseIf ToolBar.Text = "Arty Bar, Three rows" Then
            ' Row digit 3. For example, 1680x1050 gives Toolbar31680.xml, the same file as
            ' 1680x1024.
            If Resolution.Text = "800x600" Then
                partFile = "toolbars\Toolbar3800.xml"
            ElseIf Resolution.Text = "1024x768" Then
                partFile = "toolbars\Toolbar31024.xml"
            ElseIf Resolution.Text = "1152x768" Then
                partFile = "toolbars\Toolbar31152.xml"
            ElseIf Resolution.Text = "1280x720" Then
                partFile = "toolbars\Toolbar31280.xml"
            ElseIf Resolution.Text = "1280x1024" Then
                partFile = "toolbars\Toolbar31280.xml"
            ElseIf Resolution.Text = "1366x768" Then
                partFile = "toolbars\Toolbar31366.xml"
            ElseIf Resolution.Text = "1440x900" Then
                partFile = "toolbars\Toolbar31440.xml"
            ElseIf Resolution.Text = "1600x900" Then
                partFile = "toolbars\Toolbar31600.xml"
            ElseIf Resolution.Text = "1680x1024" Then
                partFile = "toolbars\Toolbar31680.xml"
            ElseIf Resolution.Text = "1680x1050" Then
                partFile = "toolbars\Toolbar31680.xml"
            ElseIf Resolution.Text = "1920x1080" Then
                partFile = "toolbars\Toolbar31920.xml"
            ElseIf Resolution.Text = "1920x1200" Then
                partFile = "toolbars\Toolbar31920.xml"
            ElseIf Resolution.Text = "2048x1080" Then
                partFile = "toolbars\Toolbar32048.xml"
            ElseIf Resolution.Text = "2048x1536" Then
                partFile = "toolbars\Toolbar32048.xml"
            ElseIf Resolution.Text = "2560x1600" Then
                partFile = "toolbars\Toolbar32560.xml"
            ElseIf Resolution.Text = "2560x2048" Then
                partFile = "toolbars\Toolbar32560.xml"
            End If
        End If
        ' The part and the output are both passed as full paths. A False result adds a line break
        ' and then the relative part name, so notJoined starts with a break, and the closing
        ' message shows each failed name on its own line below its heading.
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Vitals
        partFile = "Null.xml"
        ' Any text not listed here, including an empty selection, keeps "Null.xml".
        If PlayerVit.Text = "Buffs Above" Then
            partFile = "Vitals\PlayerVitals.xml"
        ElseIf PlayerVit.Text = "Thin" Then
            partFile = "Vitals\ThinPlayerVitals.xml"
        ElseIf PlayerVit.Text = "Clear" Then
            partFile = "Vitals\ClearVitals.xml"
        ElseIf PlayerVit.Text = "Azure+Champ" Then
            partFile = "Vitals\AzureChampPl.xml"
        ElseIf PlayerVit.Text = "DaimonUI Mini MOM" Then
            partFile = "Vitals\dmnuiminiplmom.xml"
        ElseIf PlayerVit.Text = "DaimonUI Mini SOM" Then
            partFile = "Vitals\dmnuiminiplsom.xml"
        ElseIf PlayerVit.Text = "Ultra Mini Vitals" Then
            partFile = "Vitals\UltraMiniVitals.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        partFile = "Null.xml"
        ' The opponent list differs from the player list. "Champ" exists only here, while "Thin"
        ' and "Ultra Mini Vitals" exist only for the player. The same item text can also map to a
        ' different file on each side, as "Buffs Above" does.
        If OppVit.Text = "Buffs Above" Then
            partFile = "Vitals\OpponentVitals.xml"
        ElseIf OppVit.Text = "Clear" Then
            partFile = "Vitals\ClearOppVitals.xml"
        ElseIf OppVit.Text = "Champ" Then
            partFile = "Vitals\Champ.xml"
        ElseIf OppVit.Text = "Azure+Champ" Then
            partFile = "Vitals\AzureChampOp.xml"
        ElseIf OppVit.Text = "DaimonUI Mini MOM" Then
            partFile = "Vitals\dmnuiminioppmom.xml"
        ElseIf OppVit.Text = "DaimonUI Mini SOM" Then
            partFile = "Vitals\dmnuiminioppsom.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Mail
        partFile = "Null.xml"
        ' Only two mail layouts are recognised; anything else joins "Null.xml".
        If Mail.Text = "Brygard" Then
            partFile = "Mail\BrygardMail.xml"
        ElseIf Mail.Text = "Firefern" Then
            partFile = "Mail\firefernmail.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Graphics
        partFile = "Null.xml"
        ' Check box areas follow the same pattern as the combo areas. Checked selects the single
        ' part file, and unchecked still joins "Null.xml", so the call sequence does not depend on
        ' the box state.
        If Box.Checked Then
            partFile = "Graphics\Box.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        partFile = "Null.xml"
        If Scrollbar.Checked Then
            partFile = "Graphics\Scrollbar.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Crafting
        partFile = "Null.xml"
        ' The item text "Amalises" selects "AmaliseCraft.xml". The text and the file name differ,
        ' so both must be kept as written.
        If Craft.Text = "Tallcraft" Then
            partFile = "Crafting\Tallcraft.xml"
        ElseIf Craft.Text = "Widecraft" Then
            partFile = "Crafting\Widecraft.xml"
        ElseIf Craft.Text = "Supercraft" Then
            partFile = "Crafting\Supercraft.xml"
        ElseIf Craft.Text = "Fireferns" Then
            partFile = "Crafting\Fireferns.xml"
        ElseIf Craft.Text = "Amalises" Then
            partFile = "Crafting\AmaliseCraft.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Minimap
        partFile = "Null.xml"
        ' Three minimap variants. An empty or unknown selection falls through to "Null.xml".
        If Minimap.Text = "Modified1" Then
            partFile = "Minimap\Minimap.xml"
        ElseIf Minimap.Text = "Modified2" Then
            partFile = "Minimap\Minimap2.xml"
        ElseIf Minimap.Text = "DaimonUI" Then
            partFile = "Minimap\dmnui_minimap.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Bags
        partFile = "Null.xml"
        ' "Ultra Mini" and "Ultra Mini Locked" join different files, although
        ' Bags_SelectedIndexChanged shows the same preview image for both.
        If Bags.Text = "Sexy" Then
            partFile = "Bags\Bags.xml"
        ElseIf Bags.Text = "Ultra Mini" Then
            partFile = "Bags\Mini.xml"
        ElseIf Bags.Text = "Ultra Mini Locked" Then
            partFile = "Bags\MiniLocked.xml"
        ElseIf Bags.Text = "Amalise" Then
            partFile = "Bags\AmaliseBag.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Dressing room
        partFile = "Null.xml"
        ' BDRX reads its own resolution control, BDRXRes, not the toolbar's Resolution box. Its
        ' file names carry the full resolution, so each listed resolution has its own file;
        ' 1280x720 gives "Dressup\bdrx1280x720.xml". An unlisted BDRXRes value leaves "Null.xml".
        If Dressing.Text = "BDRX" Then
            If BDRXRes.Text = "800x600" Then
                partFile = "Dressup\bdrx800x600.xml"
            ElseIf BDRXRes.Text = "1024x768" Then
                partFile = "Dressup\bdrx1024x768.xml"
            ElseIf BDRXRes.Text = "1152x768" Then
                partFile = "Dressup\bdrx1152x768.xml"
            ElseIf BDRXRes.Text = "1280x720" Then
                partFile = "Dressup\bdrx1280x720.xml"
            ElseIf BDRXRes.Text = "1280x1024" Then
                partFile = "Dressup\bdrx1280x1024.xml"
            ElseIf BDRXRes.Text = "1366x768" Then
                partFile = "Dressup\bdrx1366x768.xml"
            ElseIf BDRXRes.Text = "1440x900" Then
                partFile = "Dressup\bdrx1440x900.xml"
            ElseIf BDRXRes.Text = "1600x900" Then
                partFile = "Dressup\bdrx1600x900.xml"
            ElseIf BDRXRes.Text = "1680x1024" Then
                partFile = "Dressup\bdrx1680x1024.xml"
            ElseIf BDRXRes.Text = "1680x1050" Then
                partFile = "Dressup\bdrx1680x1050.xml"
            ElseIf BDRXRes.Text = "1920x1080" Then
                partFile = "Dressup\bdrx1920x1080.xml"
            ElseIf BDRXRes.Text = "1920x1200" Then
                partFile = "Dressup\bdrx1920x1200.xml"
            ElseIf BDRXRes.Text = "2048x1080" Then
                partFile = "Dressup\bdrx2048x1080.xml"
            ElseIf BDRXRes.Text = "2048x1536" Then
                partFile = "Dressup\bdrx2048x1536.xml"
            ElseIf BDRXRes.Text = "2560x1600" Then
                partFile = "Dressup\bdrx2560x1600.xml"
            ElseIf BDRXRes.Text = "2560x2048" Then
                partFile = "Dressup\bdrx2560x2048.xml"
            End If
        ElseIf Dressing.Text = "Fireferns" Then
            ' The Fireferns dressing room ignores both resolution controls.
            partFile = "Dressup\fireferndress.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Auction House
        partFile = "Null.xml"
        ' From here to the Skirmish area, each section is one check box mapped to one file, joined
        ' in the order written. Reordering these blocks reorders the parts inside skinFile.
        If largeauction.Checked Then
            partFile = "Auction\largeauction.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Bio Panel
        partFile = "Null.xml"
        If DaimonBio.Checked Then
            partFile = "dmnBioPanel\Bio.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Large Item Advancement
        partFile = "Null.xml"
        If itemAdvancement.Checked Then
            partFile = "IA\LargeIA.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Stable Background
        partFile = "Null.xml"
        If BlackStable.Checked Then
            partFile = "Stablemaster\BlackStablemaster.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Long Questlog
        partFile = "Null.xml"
        If FirefernQuestLog.Checked Then
            partFile = "Quest\firefernquest.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Long Vend
        partFile = "Null.xml"
        If firefernvendor.Checked Then
            partFile = "Vendor\firefernvendor.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Extended Barter
        partFile = "Null.xml"
        If ExtendedBarter.Checked Then
            partFile = "Barter\QuavovelBarter.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        'Skirmish
        partFile = "Null.xml"
        If Skirmish.Checked Then
            partFile = "Skirmish\WorldJoin.xml"
        End If
        If Not text_combine(folder & partFile, folder & skinFile) Then notJoined &= vbCrLf & partFile

        ' Joined unconditionally and after every optional part. Any new area must be added above
        ' this call to land before the end.xml text.
        If Not text_combine(folder & "end.xml", folder & skinFile) Then notJoined &= vbCrLf & "end.xml"

        ' An empty notJoined means every text_combine call, end.xml included, returned True.
        If notJoined = "" Then
            MsgBox("Done!")
        Else
            ' The heading has no trailing break because each recorded name already begins with
            ' vbCrLf.
            MsgBox("Done, but these parts could not be joined:" & notJoined, MsgBoxStyle.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Recomputes both check box previews from the current Checked states, so each call leaves both
    ''' images consistent, whichever box changed. A checked box shows its custom image and an
    ''' unchecked box shows the default one.
    ''' </summary>
    Public Sub CheckBoxes()
        If Scrollbar.Checked Then
            ScrollbarImageBox.Image = My.Resources.FadedScrollbar
        Else
            ScrollbarImageBox.Image = My.Resources.DefaultScrollbar
        End If

        If Box.Checked Then
            FrameImageBox.Image = My.Resources.Frame
        Else
            FrameImageBox.Image = My.Resources.DefaultFrame
        End If
    End Sub

    ''' <summary>
    ''' Refreshes both previews, even though only the scrollbar box changed.
    ''' </summary>
    Private Sub Scrollbar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scrollbar.CheckedChanged
        CheckBoxes()
    End Sub

    ''' <summary>
    ''' Same refresh as for the scrollbar box, triggered by the frame box.
    ''' </summary>
    Private Sub Box_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Box.CheckedChanged
        CheckBoxes()
    End Sub

    ''' <summary>
    ''' Preview only; the part file for this choice is picked in Button1_Click. The item texts here
    ''' must stay in step with the Bags branch there, or a choice will build correctly but show the
    ''' default picture.
    ''' </summary>
    Private Sub Bags_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bags.SelectedIndexChanged
        If Bags.Text = "Amalise" Then
            BagImageBox.Image = My.Resources.AmaliseBag
        ElseIf Bags.Text = "Ultra Mini" Then
            BagImageBox.Image = My.Resources.Minibag
        ElseIf Bags.Text = "Ultra Mini Locked" Then
            ' Shares the Minibag image with "Ultra Mini", so the two choices look the same in the
            ' preview.
            BagImageBox.Image = My.Resources.Minibag
        ElseIf Bags.Text = "Sexy" Then
            BagImageBox.Image = My.Resources.SexyBags
        Else
            ' Covers an empty selection and any item not listed above.
            BagImageBox.Image = My.Resources.DefaultBags
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Crafting branch of Button1_Click, with the same five item texts and a default
    ''' image for anything else.
    ''' </summary>
    Private Sub Craft_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Craft.SelectedIndexChanged
        If Craft.Text = "Tallcraft" Then
            CraftingImageBox.Image = My.Resources.Tallcraft
        ElseIf Craft.Text = "Widecraft" Then
            CraftingImageBox.Image = My.Resources.widecraft
        ElseIf Craft.Text = "Supercraft" Then
            CraftingImageBox.Image = My.Resources.Supercraft
        ElseIf Craft.Text = "Fireferns" Then
            CraftingImageBox.Image = My.Resources.firefernscraft
        ElseIf Craft.Text = "Amalises" Then
            CraftingImageBox.Image = My.Resources.Amalisecraft
        Else
            CraftingImageBox.Image = My.Resources.DefaultCraft
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the player vitals branch of Button1_Click, including "Ultra Mini Vitals", which the
    ''' opponent handler lacks.
    ''' </summary>
    Private Sub PlayerVit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerVit.SelectedIndexChanged
        If PlayerVit.Text = "Buffs Above" Then
            PlayerVitalsImageBox.Image = My.Resources.PlayerBuffsAboveNameBelow
        ElseIf PlayerVit.Text = "Thin" Then
            PlayerVitalsImageBox.Image = My.Resources.ThinPlayerVitals
        ElseIf PlayerVit.Text = "Clear" Then
            PlayerVitalsImageBox.Image = My.Resources.ClearPlayerVitals
        ElseIf PlayerVit.Text = "Azure+Champ" Then
            PlayerVitalsImageBox.Image = My.Resources.Enfieldchampp
        ElseIf PlayerVit.Text = "DaimonUI Mini MOM" Then
            PlayerVitalsImageBox.Image = My.Resources.PVitMOM
        ElseIf PlayerVit.Text = "DaimonUI Mini SOM" Then
            PlayerVitalsImageBox.Image = My.Resources.PVitSOM
        ElseIf PlayerVit.Text = "Ultra Mini Vitals" Then
            PlayerVitalsImageBox.Image = My.Resources.UltraMiniVitals
        Else
            PlayerVitalsImageBox.Image = My.Resources.DefaultPlayerVitals
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the opponent vitals branch of Button1_Click. Anything not listed shows the default
    ''' opponent image.
    ''' </summary>
    Private Sub OppVit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OppVit.SelectedIndexChanged
        If OppVit.Text = "Buffs Above" Then
            OppVitalsImageBox.Image = My.Resources.OpponentBuffsAboveNameBelow
        ElseIf OppVit.Text = "Clear" Then
            OppVitalsImageBox.Image = My.Resources.ClearOpponentVitals
        ElseIf OppVit.Text = "Champ" Then
            OppVitalsImageBox.Image = My.Resources.Champ
        ElseIf OppVit.Text = "Azure+Champ" Then
            OppVitalsImageBox.Image = My.Resources.Enfieldchampv
        ElseIf OppVit.Text = "DaimonUI Mini MOM" Then
            OppVitalsImageBox.Image = My.Resources.OppVitMOM
        ElseIf OppVit.Text = "DaimonUI Mini SOM" Then
            OppVitalsImageBox.Image = My.Resources.OppVitSOM
        Else
            OppVitalsImageBox.Image = My.Resources.DefaultOpponentVitals
        End If
    End Sub

    ''' <summary>
    ''' Shows one image per toolbar style, whatever the resolution. The resolution only affects
    ''' which file Button1_Click joins.
    ''' </summary>
    Private Sub ToolBar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBar.SelectedIndexChanged
        If ToolBar.Text = "Small Bar" Then
            ToolbarImageBox.Image = My.Resources.SmallBar
        ElseIf ToolBar.Text = "Arty Bar, 0ne row" Then
            ToolbarImageBox.Image = My.Resources.Artybar1
        ElseIf ToolBar.Text = "Arty Bar, Two Rows" Then
            ToolbarImageBox.Image = My.Resources.Artybar2
        ElseIf ToolBar.Text = "Arty Bar, Three rows" Then
            ToolbarImageBox.Image = My.Resources.Artybar3
        ElseIf ToolBar.Text = "Jackdaws" Then
            ToolbarImageBox.Image = My.Resources.JackdawsToolbar
        ElseIf ToolBar.Text = "DaimonUI Universal MOM" Then
            ToolbarImageBox.Image = My.Resources.DaimonUIUniMOM
        ElseIf ToolBar.Text = "DaimonUI Universal SOM" Then
            ToolbarImageBox.Image = My.Resources.DaimonUIUniSOM
        Else
            ToolbarImageBox.Image = My.Resources.DefaultToolbar
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Minimap branch of Button1_Click. An unselected or unknown value shows
    ''' DefaultMap.
    ''' </summary>
    Private Sub Minimap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minimap.SelectedIndexChanged
        If Minimap.Text = "Modified1" Then
            MiniMapImageBox.Image = My.Resources.MiniMap
        ElseIf Minimap.Text = "Modified2" Then
            MiniMapImageBox.Image = My.Resources.MiniMap2
        ElseIf Minimap.Text = "DaimonUI" Then
            MiniMapImageBox.Image = My.Resources.dmnui_minimap
        Else
            MiniMapImageBox.Image = My.Resources.DefaultMap
        End If
    End Sub

    Private Sub Builder_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono raises no TextChanged when a DropDownList item is picked, and saves a setting that
        ' still holds its default as an empty value, so every bound choice is written to
        ' My.MySettings here, before the application saves them at shutdown.
        For Each choice As System.Windows.Forms.Binding In BindingContext(My.MySettings.Default).Bindings
            ' WriteValue copies the control's current bound property value into the matching
            ' My.MySettings property. BindingContext(My.MySettings.Default) limits the loop to
            ' bindings whose data source is that settings object.
            choice.WriteValue()
        Next
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        ' A new About form is created on each click. ShowDialog makes it modal, so this form takes
        ' no input until it closes.
        Dim NewForm As New About
        NewForm.ShowDialog()
    End Sub

    Private Sub Beta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beta.CheckedChanged
        If Beta.Checked = True Then

        End If
    End Sub

End Class
