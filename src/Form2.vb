Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.IO
Imports System.Net
Imports System.Xml.Serialization

Public Class Form2
    Public ItemTemplates As SortedList(Of String, Template)  'a dictionary of product templates that can be searched
    Private ServerTemplateDates As New SortedList 'A list of the names of the templates and the last date they were updated, as per the web server
    Friend ClientTemplateDates As New SortedList  'A list of the templates on this computer and the last date the local file was updated
    Friend TemplatesPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Templates" 'The path to the template xml files.
    Private TemplatesUrl As String = If(Environment.GetEnvironmentVariable("TEMPLATES_URL"), "http://templates.example/ItemTemplates/") 'The web server folder of the templates, set by TEMPLATES_URL.
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'displays an ordered list of product templates that can be selected and loaded to the screen
        ItemTemplates = New SortedList(Of String, Template)
        'download the templates list from the website
        Dim aWebClient As New WebClient
        Dim aWebListing = aWebClient.DownloadString(TemplatesUrl & "TemplatesList.txt") 'A listing of file names and dates on the web server.
        'download the locally stored template listing
        Dim aTemplatesList As StreamReader = New StreamReader(TemplatesPath & "\TemplatesList.txt")   'A listing of the locally stored files and their last updated date. 
        'parse the file listings into names and dates and store them.
        Dim aTemplateFromNet As String()
        Dim aTemplateFromComputer As String()
        Dim aWebFileList As String() = aWebListing.Split({ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)  'splits the string downloaded from the internet into file information.
        For Each aFile As String In aWebFileList
            Try
                aTemplateFromNet = aFile.Split(",")
                ServerTemplateDates.Add(aTemplateFromNet(0), aTemplateFromNet(1))
            Catch
            End Try
        Next
        While aTemplatesList.EndOfStream = False
            aTemplateFromComputer = aTemplatesList.ReadLine.Split(",")
            Try
                ClientTemplateDates.Add(aTemplateFromComputer(0), aTemplateFromComputer(1))
            Catch
            End Try
        End While
        aTemplatesList.Close()
        aTemplatesList = Nothing
        GC.Collect()

        'Compare the dates of the web template files and the computer template files
        'Download any new or updated files
        Form4.ProgressBar1.Maximum = ServerTemplateDates.Count
        Form4.Show()
        For Each aFilename As String In ServerTemplateDates.Keys
            Form4.ProgressBar1.Increment(1)
            Application.DoEvents()
            If ClientTemplateDates.ContainsKey(aFilename) = False Then
                DownloadTemplate(aFilename)
            Else
                Dim aServerDate As Date = ServerTemplateDates.Item(aFilename)
                Dim aClientDate As Date = ClientTemplateDates.Item(aFilename)
                If aServerDate > aClientDate Then
                    DownloadTemplate(aFilename)
                End If
            End If
        Next
        Form4.Close()


        'load the templates files from the templates folder
        Dim aSerializer As New XmlSerializer(GetType(Template))
        Dim aFileStream As FileStream
        For Each adocumentName As String In IO.Directory.GetFiles(TemplatesPath)
            If IO.Path.GetExtension(adocumentName) = ".xtp" Then 'only get the xtp (item templates)
                aFileStream = Nothing
                Try
                    aFileStream = New FileStream(adocumentName, FileMode.Open)
                    Dim LoadedTemplate As Template = CType(aSerializer.Deserialize(aFileStream), Template)
                    ItemTemplates.Add(LoadedTemplate.TemplateName, LoadedTemplate)
                    ListBox1.Items.Add(LoadedTemplate.TemplateName)
                Catch ex As Exception
                    MsgBox("Error in Template " & adocumentName)
                End Try
                aFileStream?.Flush()
                aFileStream?.Close()
            End If
        Next
        Dim FormPoint As New Point(Form1.Location.X + Form1.Width, Form1.Location.Y)
        Me.Location = FormPoint
    End Sub
    Friend Sub ReloadTemplates()
        'used to reload the item templates if saving a template causes it to be updated
        ItemTemplates.Clear()
        ListBox1.Items.Clear()
        Dim aSerializer As New XmlSerializer(GetType(Template))
        Dim aFileStream As FileStream
        For Each adocumentName As String In IO.Directory.GetFiles(TemplatesPath)
            If IO.Path.GetExtension(adocumentName) = ".xtp" Then 'only get the xtp (item templates)
                aFileStream = Nothing
                Try
                    aFileStream = New FileStream(adocumentName, FileMode.Open)
                    Dim LoadedTemplate As Template = CType(aSerializer.Deserialize(aFileStream), Template)
                    ItemTemplates.Add(LoadedTemplate.TemplateName, LoadedTemplate)
                    ListBox1.Items.Add(LoadedTemplate.TemplateName)
                Catch ex As Exception
                    MsgBox("Error in Template " & adocumentName)
                End Try
                aFileStream?.Flush()
                aFileStream?.Close()
            End If
        Next
    End Sub
    Private Sub DownloadTemplate(filename As String)
        'only template files that belong inside the templates folder are written
        Dim aBasePath As String = Path.GetFullPath(TemplatesPath).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim aLocalPath As String = Path.GetFullPath(TemplatesPath & "\" & filename & ".xtp")
        If Not aLocalPath.StartsWith(aBasePath, StringComparison.OrdinalIgnoreCase) Then
            Exit Sub
        End If
        'gets it from the site, keeping the existing if that fails
        Dim aWebClient As New WebClient
        Dim aTemplateData As Byte()
        Try
            aTemplateData = aWebClient.DownloadData(TemplatesUrl & filename & ".xtp")
        Catch ex As WebException
            Exit Sub
        End Try
        'deletes the existing if it exists
        If File.Exists(aLocalPath) Then
            File.Delete(aLocalPath)
        End If
        'puts it on the computer
        File.WriteAllBytes(aLocalPath, aTemplateData)
    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        Dim aTemplate As Template = ItemTemplates.Item(ListBox1.SelectedItem.ToString)
        Form1.txtTemplateName.Text = aTemplate.TemplateName
        Form1.txtBodyMaterial.Text = aTemplate.BodyMaterial
        Form1.txtBellMaterial.Text = aTemplate.BellMaterial
        Form1.txtBrand.Text = aTemplate.Brand
        Form1.cmbCategory.Text = aTemplate.Category
        Form1.txtDescription.BodyHTML = aTemplate.Description
        Form1.cmbeBayCategory.Text = aTemplate.EbayCategory
        Form1.txteBayConditionDescription.Text = aTemplate.EbayConditionDescription
        Form1.txteBayDescription.Text = aTemplate.EbayDescription
        Form1.chkeBayEnabled.Checked = aTemplate.EbayEnabled
        Form1.txteBayPrice.Text = aTemplate.EbayPrice
        Form1.cmbeBayShippingPolicy.Text = aTemplate.EbayShippingPolict
        Form1.cmbeBayStoreCategory.Text = aTemplate.EbayStoreCategory
        Form1.txtTitle.Text = aTemplate.EbayTitle
        Form1.cmbExperienceLevel.Text = aTemplate.ExperienceLevel
        Form1.cmbFinish.Text = aTemplate.Finish
        Form1.txtFinishMaterial.Text = aTemplate.FinishMaterial
        Form1.txtForInstrument.Text = aTemplate.ForInstrument
        Form1.txtHeadjointMaterial.Text = aTemplate.HeadjointMaterial
        Form1.chkHistoric.Checked = aTemplate.Historic
        Form1.txtInstrument.Text = aTemplate.Instrument
        Form1.txtKey.Text = aTemplate.Key
        Form1.chkMAP.Checked = aTemplate.MAP
        Form1.txtModel.Text = aTemplate.Model
        Form1.txtName.Text = aTemplate.ProductName
        Form1.cmbReverbCategory.Text = aTemplate.ReverbCategory
        Form1.cmbReverbCondition.Text = aTemplate.ReverbCondition
        Form1.chkReverbEnabled.Checked = CType(aTemplate.ReverbEnabled, Boolean)
        Form1.txtReverbFinish.Text = aTemplate.ReverbFinish
        Form1.txtReverbMake.Text = aTemplate.ReverbMake
        Form1.txtReverbModel.Text = aTemplate.ReverbModel
        Form1.txtReverbPrice.Text = aTemplate.ReverbPrice
        Form1.cmbReverbShippingPolicy.Text = aTemplate.ReverbShippingPolicy
        Form1.txtReverbTitle.Text = aTemplate.ReverbTitle
        Form1.txtSetIncludes.Text = aTemplate.SetIncludes
        Form1.txtType.Text = aTemplate.Type
        Form1.cmbWebsiteCategories.Text = aTemplate.WebsiteCategory
        Form1.chkWebsiteEnabled.Checked = aTemplate.WebsiteEnabled
        Form1.txtWebsitePrice.Text = aTemplate.WebsitePrice
        Try
            Form1.cmbeBayCondition.Text = aTemplate.EbayCondition
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ListBox2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Function Search(searchterm As String, startinglist As SortedList(Of String, String)) As SortedList(Of String, String)
    End Function

    Private Sub ListBox2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub


    Private Sub TextBox2_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' perfrom the search
        ListBox1.Items.Clear()
        If TextBox1.Text = "" Then
            For Each aname As String In ItemTemplates.Keys
                ListBox1.Items.Add(aname)
            Next
        Else
            For Each aname As String In ItemTemplates.Keys
                If aname.Contains(TextBox1.Text) Then
                    ListBox1.Items.Add(aname)
                End If
            Next
        End If
    End Sub
End Class
