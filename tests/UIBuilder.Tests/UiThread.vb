Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' WinForms, My.Application and My.Forms belong to one thread, and My.Settings saves through the
''' My.Application of the thread that read it first, so every test body runs on this one thread.
''' </summary>
Friend Module UiThread

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each body In Work.GetConsumingEnumerable()
                                    body()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("the UI thread did not finish")
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Hands the first open form that fits to act, from a timer, so that it runs inside the
    ''' message loop of Application.Run, ShowDialog or MsgBox started after this call.
    ''' </summary>
    Sub WhenOpen(ByVal fits As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim form = Application.OpenForms.Cast(Of Form).ToList().FirstOrDefault(fits)
                                   If form Is Nothing Then Return
                                   timer.Dispose()
                                   act(form)
                               End Sub
        timer.Start()
    End Sub

    ' Mono's My Documents is $HOME, which the test command points at a temporary folder.
    Friend ReadOnly SkinFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "The Lord of the Rings Online", "ui", "skins", "MyUi")

    ''' <summary>Lays the skin folder anew: open.xml, end.xml, Null.xml and parts, each holding [its name].</summary>
    Sub LaySkinFolder(ByVal ParamArray parts() As String)
        If Directory.Exists(SkinFolder) Then Directory.Delete(SkinFolder, True)
        For Each part In {"open.xml", "end.xml", "Null.xml"}.Concat(parts)
            Dim file = Path.Combine(SkinFolder, part.Replace("\"c, Path.DirectorySeparatorChar))
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            IO.File.WriteAllText(file, "[" & part & "]")
        Next
    End Sub

    ''' <summary>What count sections with no part join: Null.xml, count times.</summary>
    Function Nulls(ByVal count As Integer) As String
        Return String.Concat(Enumerable.Repeat("[Null.xml]", count))
    End Function

    ''' <summary>Sets every section of the form to a choice that has no part: Default or unchecked.</summary>
    Sub ChooseNothing(ByVal form As Builder)
        For Each combo In {form.ToolBar, form.PlayerVit, form.OppVit, form.Mail, form.Craft, form.Minimap, form.Bags, form.Dressing}
            combo.SelectedItem = "Default"
        Next
        For Each box In {form.Box, form.Scrollbar, form.largeauction, form.DaimonBio, form.itemAdvancement, form.BlackStable, form.FirefernQuestLog, form.firefernvendor, form.ExtendedBarter, form.Skirmish}
            box.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Clicks "Make my UI!", closes the message box it shows and returns the box's text, which
    ''' Mono's MessageBox form keeps in its field msgbox_text.
    ''' </summary>
    Function ClickMakeMyUi(ByVal form As Builder) As String
        Dim told As String = Nothing
        WhenOpen(Function(f) f.Modal, Sub(box)
                                          told = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                                          box.Close()
                                      End Sub)
        form.Button1.PerformClick()
        Return told
    End Function

    ''' <summary>Clicks "Make my UI!", checks that it said Done!, and returns SkinDefinition.xml.</summary>
    Function MakeMyUi(ByVal form As Builder) As String
        Assert.Equal("Done!", ClickMakeMyUi(form))
        Return File.ReadAllText(Path.Combine(SkinFolder, "SkinDefinition.xml"))
    End Function

End Module
