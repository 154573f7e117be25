Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Main item window: the save button copies every field on the screen into a Template, writes it as
''' an .xtp file in Form2's templates folder, records its save time in the local TemplatesList.txt
''' and then has Form2 reload its list.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Form2 is reached through its default instance, so the window shown here is the same Form2
    ''' whose folder, date map and list the save handler uses later.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'opens the templates window beside the main window
        Form2.Show()
    End Sub

    Private Sub btnSaveTemplate_Click(sender As Object, e As EventArgs) Handles btnSaveTemplate.Click
        'saves the fields on the screen as an item template
        Dim aTemplate As New Template
        aTemplate.TemplateName = txtTemplateName.Text
        aTemplate.BodyMaterial = txtBodyMaterial.Text
        aTemplate.BellMaterial = txtBellMaterial.Text
        aTemplate.Brand = txtBrand.Text
        aTemplate.Category = cmbCategory.Text
        ' BodyHTML keeps the description's HTML markup, so tags such as <b> are saved as typed.
        aTemplate.Description = txtDescription.BodyHTML
        aTemplate.EbayCategory = cmbeBayCategory.Text
        aTemplate.EbayConditionDescription = txteBayConditionDescription.Text
        aTemplate.EbayDescription = txteBayDescription.Text
        aTemplate.EbayEnabled = chkeBayEnabled.Checked
        ' Prices are stored exactly as typed, with no parsing, so an empty box saves an empty
        ' price.
        aTemplate.EbayPrice = txteBayPrice.Text
        aTemplate.EbayShippingPolict = cmbeBayShippingPolicy.Text
        aTemplate.EbayStoreCategory = cmbeBayStoreCategory.Text
        aTemplate.EbayTitle = txtTitle.Text
        aTemplate.ExperienceLevel = cmbExperienceLevel.Text
        aTemplate.Finish = cmbFinish.Text
        aTemplate.FinishMaterial = txtFinishMaterial.Text
        aTemplate.ForInstrument = txtForInstrument.Text
        aTemplate.HeadjointMaterial = txtHeadjointMaterial.Text
        aTemplate.Historic = chkHistoric.Checked
        aTemplate.Instrument = txtInstrument.Text
        aTemplate.Key = txtKey.Text
        aTemplate.MAP = chkMAP.Checked
        aTemplate.Model = txtModel.Text
        aTemplate.ProductName = txtName.Text
        aTemplate.ReverbCategory = cmbReverbCategory.Text
        aTemplate.ReverbCondition = cmbReverbCondition.Text
        aTemplate.ReverbEnabled = chkReverbEnabled.Checked
        aTemplate.ReverbFinish = txtReverbFinish.Text
        aTemplate.ReverbMake = txtReverbMake.Text
        aTemplate.ReverbModel = txtReverbModel.Text
        aTemplate.ReverbPrice = txtReverbPrice.Text
        aTemplate.ReverbShippingPolicy = cmbReverbShippingPolicy.Text
        aTemplate.ReverbTitle = txtReverbTitle.Text
        aTemplate.SetIncludes = txtSetIncludes.Text
        aTemplate.Type = txtType.Text
        aTemplate.WebsiteCategory = cmbWebsiteCategories.Text
        aTemplate.WebsiteEnabled = chkWebsiteEnabled.Checked
        aTemplate.WebsitePrice = txtWebsitePrice.Text
        aTemplate.EbayCondition = cmbeBayCondition.Text
        ' This save time, once formatted into the listing, is what makes the local copy count as
        ' newer than a server copy.
        aTemplate.LastModified = Now
        'writes the template file, replacing one of the same name
        Dim aSerializer As New XmlSerializer(GetType(Template))
        ' The file name is the template name plus ".xtp", and FileMode.Create truncates any
        ' existing file of that name, so saving under an existing name replaces that template.
        Dim aFileStream As New FileStream(Form2.TemplatesPath & "\" & aTemplate.TemplateName & ".xtp", FileMode.Create)
        aSerializer.Serialize(aFileStream, aTemplate)
        aFileStream.Close()
        'records its date in the local templates listing, so that an older server copy does not replace it
        Form2.ClientTemplateDates.Item(aTemplate.TemplateName) = aTemplate.LastModified.ToString("yyyy-MM-dd HH:mm:ss")
        ' The StreamWriter overwrites the whole listing, which is then rebuilt with one
        ' "name,date" line for each name in the map.
        Dim aTemplatesList As New StreamWriter(Form2.TemplatesPath & "\TemplatesList.txt")
        For Each aName As String In Form2.ClientTemplateDates.Keys
            aTemplatesList.WriteLine(aName & "," & Form2.ClientTemplateDates.Item(aName))
        Next
        aTemplatesList.Close()
        ' Reloading comes after both the template file and the listing are written, so the list
        ' picks up the new file and its date.
        Form2.ReloadTemplates()
    End Sub
End Class
