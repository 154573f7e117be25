Imports System.IO
Imports System.Reflection
Imports System.Xml.Serialization
Imports Ebay_Helper_Mark_II
Imports Xunit
Imports App = Ebay_Helper_Mark_II.My.MyProject

'Each test lays a Desktop\Templates folder and a server folder, then opens the main window as the program does.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' A random folder under the temp path gives each test its own files, which Dispose deletes
    ''' afterwards.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Local As String = Path.Combine(Root, "Desktop", "Templates")
    Private ReadOnly Server As String = Path.Combine(Root, "Server")

    Public Sub New()
        Directory.CreateDirectory(Local)
        Directory.CreateDirectory(Server)
        File.WriteAllText(Path.Combine(Local, "TemplatesList.txt"), "")
        File.WriteAllText(Path.Combine(Server, "TemplatesList.txt"), "")
        ' Points the desktop folder at Root\Desktop, so the program's templates folder is Local.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Path.Combine(Root, "Desktop"))
        ' A file URI with a trailing slash lets the program add a file name to fetch it from the
        ' Server folder.
        Environment.SetEnvironmentVariable("TEMPLATES_URL", New Uri(Server).AbsoluteUri & "/")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instances makes the next OpenWindows build fresh forms rather than
        ' reuse these.
        App.Forms.Form2 = Nothing
        App.Forms.Form1 = Nothing
        Directory.Delete(Root, True)
    End Sub

    'writes a template file and its "name,date" line, as the server and the program keep them
    Private Sub WriteTemplate(folder As String, modified As String, aTemplate As Template)
        Using aStream As New FileStream(Path.Combine(folder, aTemplate.TemplateName & ".xtp"), FileMode.Create)
            Call New XmlSerializer(GetType(Template)).Serialize(aStream, aTemplate)
        End Using
        ' Lines are appended, so each call adds one "name,date" line to the folder's listing.
        File.AppendAllText(Path.Combine(folder, "TemplatesList.txt"), aTemplate.TemplateName & "," & modified & vbCrLf)
    End Sub

    Private Function OpenWindows() As Form2
        ' Resetting both default instances first means showing Form1 runs its Load handler again,
        ' which shows the Form2 returned here.
        App.Forms.Form2 = Nothing
        App.Forms.Form1 = Nothing
        App.Forms.Form1.Show()
        Return App.Forms.Form2
    End Function

    Private Function Listed(aForm As Form2) As String()
        ' Items come back in their displayed order, so the assertions also check the sorting.
        Return aForm.ListBox1.Items.Cast(Of String).ToArray()
    End Function

    'runs the action, closing each message box it shows and keeping what the box said
    Private Function Messages(action As Action) As List(Of String)
        Dim aMessages As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, and a modal message box runs its own
        ' message loop, so the timer keeps ticking while the action waits on the box.
        Dim aTimer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler aTimer.Tick, Sub()
                                    For Each aBox In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).Where(Function(f) f.Modal).ToList()
                                        ' Every private string field of the modal box is
                                        ' collected, so callers look for the message text with
                                        ' Contains.
                                        aMessages.AddRange(aBox.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Select(Function(f) f.GetValue(aBox)).OfType(Of String))
                                        aBox.Close()
                                    Next
                                End Sub
        aTimer.Start()
        action()
        aTimer.Stop()
        Return aMessages
    End Function

    'a template file that another program holds open
    Private Function Locked() As FileStream
        ' FileShare.None makes any other open of this file fail while it is held, and
        ' DeleteOnClose removes it when the stream closes.
        Return New FileStream(Path.Combine(Local, "Locked.xtp"), FileMode.Create, FileAccess.ReadWrite, FileShare.None, 4096, FileOptions.DeleteOnClose)
    End Function

    <Fact>
    Public Sub Sync_DownloadsNewAndNewerTemplates_AndListsThemSorted()
        ' All three server copies share one date: Flute's local copy is older and is replaced,
        ' Clarinet's is newer and is kept, and Trumpet exists only on the server.
        WriteTemplate(Server, "2026-11-05", New Template With {.TemplateName = "Trumpet", .Brand = "server"})
        WriteTemplate(Server, "2026-11-05", New Template With {.TemplateName = "Flute", .Brand = "server"})
        WriteTemplate(Server, "2026-11-05", New Template With {.TemplateName = "Clarinet", .Brand = "server"})
        WriteTemplate(Local, "2026-11-01", New Template With {.TemplateName = "Flute", .Brand = "local"})
        WriteTemplate(Local, "2026-11-09", New Template With {.TemplateName = "Clarinet", .Brand = "local"})
        'a newer Sax that fails to download keeps the local one
        File.AppendAllText(Path.Combine(Server, "TemplatesList.txt"), "Sax,2026-11-05" & vbCrLf)
        WriteTemplate(Local, "2026-11-01", New Template With {.TemplateName = "Sax", .Brand = "local"})

        Dim aForm = OpenWindows()

        ' The names are written in a different order but listed alphabetically.
        Assert.Equal({"Clarinet", "Flute", "Sax", "Trumpet"}, Listed(aForm))
        Assert.Equal("local", aForm.ItemTemplates("Sax").Brand)
        Assert.Equal("server", aForm.ItemTemplates("Trumpet").Brand)
        Assert.Equal("server", aForm.ItemTemplates("Flute").Brand)
        Assert.Equal("local", aForm.ItemTemplates("Clarinet").Brand)
    End Sub

    <Fact>
    Public Sub List_ShowsAnErrorForAnUnreadableTemplate_AndLoadsTheRest()
        WriteTemplate(Local, "2026-11-01", New Template With {.TemplateName = "Flute"})
        ' Neither Broken.xtp nor Locked.xtp is in TemplatesList.txt, yet both raise a message, so
        ' every .xtp file in the folder is read.
        File.WriteAllText(Path.Combine(Local, "Broken.xtp"), "not a template")
        'an empty Reverb flag reads as not enabled
        WriteTemplate(Local, "2026-11-01", New Template With {.TemplateName = "Oboe"})
        Dim anOboe = Path.Combine(Local, "Oboe.xtp")
        File.WriteAllText(anOboe, File.ReadAllText(anOboe).Replace("<ReverbEnabled>False</ReverbEnabled>", "<ReverbEnabled />"))
        Dim aForm As Form2 = Nothing
        Dim aMessages As List(Of String)
        ' The lock is held while the windows open, so reading Locked.xtp fails and the resulting
        ' message box is closed by Messages.
        Using aLock = Locked()
            aMessages = Messages(Sub() aForm = OpenWindows())
        End Using

        Assert.Contains(aMessages, Function(m) m.StartsWith("Error in Template ") AndAlso m.EndsWith("Broken.xtp"))
        Assert.Contains(aMessages, Function(m) m.EndsWith("Locked.xtp"))
        Assert.Equal({"Flute", "Oboe"}, Listed(aForm))
        ' Form2 is expected to sit with its left edge on Form1's right edge.
        Assert.Equal(App.Forms.Form1.Right, aForm.Left)
    End Sub

    <Fact>
    Public Sub Search_KeepsNamesHoldingItsText_AndEmptiedListsAll()
        For Each aName In {"Trumpet", "Flute", "Clarinet"}
            WriteTemplate(Local, "2026-11-01", New Template With {.TemplateName = aName})
        Next
        Dim aForm = OpenWindows()

        ' Setting Text raises TextChanged: "l" occurs in Clarinet and Flute but not in Trumpet.
        aForm.TextBox1.Text = "l"
        Assert.Equal({"Clarinet", "Flute"}, Listed(aForm))
        aForm.TextBox1.Text = ""
        Assert.Equal({"Clarinet", "Flute", "Trumpet"}, Listed(aForm))
    End Sub

    <Fact>
    Public Sub DoubleClick_FillsTheMainWindowFromTheTemplate()
        WriteTemplate(Local, "2026-11-01", New Template With {.TemplateName = "Trumpet", .Brand = "Bach", .Category = "Brass",
                      .EbayEnabled = True, .Description = "<p>A <b>trumpet</b></p>", .EbayCondition = "Used"})
        Dim aForm = OpenWindows()
        ' OnDoubleClick is protected, so it is invoked through reflection to raise DoubleClick
        ' without a mouse.
        Dim aDoubleClick = Sub() GetType(Windows.Forms.Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(aForm.ListBox1, {EventArgs.Empty})

        ' With nothing selected the double-click must not throw, and the later assertions show
        ' that the selected template still loads.
        aDoubleClick() 'nothing selected yet
        aForm.ListBox1.SelectedItem = "Trumpet"
        aDoubleClick()

        Dim aMain = App.Forms.Form1
        Assert.Equal("Trumpet", aMain.txtTemplateName.Text)
        Assert.Equal("Bach", aMain.txtBrand.Text)
        Assert.Equal("Brass", aMain.cmbCategory.Text)
        Assert.True(aMain.chkeBayEnabled.Checked)
        Assert.Equal("<p>A <b>trumpet</b></p>", aMain.txtDescription.BodyHTML)
        Assert.Equal("Used", aMain.cmbeBayCondition.Text)
    End Sub

    <Fact>
    Public Sub SaveTemplate_ReplacesAndListsIt_AndKeepsItOverAnOlderServerCopy()
        ' The server copy has an early date, which the save time set by the save handler passes.
        WriteTemplate(Server, "2026-01-01", New Template With {.TemplateName = "Sax", .Brand = "server"})
        Dim aForm = OpenWindows()
        Dim aMain = App.Forms.Form1
        aMain.txtTemplateName.Text = "Sax"
        aMain.txtBrand.Text = "Conn"
        aMain.cmbeBayCondition.Text = "New"
        aMain.chkMAP.Checked = True

        Using aLock = Locked()
            ' The save's reload reaches the locked file and shows an error box, which Messages
            ' closes so the click can finish.
            Messages(AddressOf aMain.btnSaveTemplate.PerformClick)
        End Using

        Assert.Equal({"Sax"}, Listed(aForm))
        Dim aSaved = aForm.ItemTemplates("Sax")
        Assert.Equal({"Conn", "New", True}, {aSaved.Brand, aSaved.EbayCondition, aSaved.MAP})
        ' Exactly one line is expected even though the server also lists Sax, because the local
        ' date map holds each name once.
        Assert.StartsWith("Sax,", Assert.Single(File.ReadAllLines(Path.Combine(Local, "TemplatesList.txt"))))
        'a later start keeps the saved template rather than the server's older one
        Assert.Equal("Conn", OpenWindows().ItemTemplates("Sax").Brand)
    End Sub
End Class
