<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTemplateName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBrand = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtInstrument = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtModel = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtKey = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBodyMaterial = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtHeadjointMaterial = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtBellMaterial = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbFinish = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFinishMaterial = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbExperienceLevel = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtSetIncludes = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtForInstrument = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.chkHistoric = New System.Windows.Forms.CheckBox()
        Me.chkMAP = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbWebsiteCategories = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtWebsitePrice = New System.Windows.Forms.TextBox()
        Me.chkWebsiteEnabled = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbeBayCategory = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmbeBayStoreCategory = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbeBayCondition = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txteBayConditionDescription = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txteBayDescription = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txteBayPrice = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbeBayShippingPolicy = New System.Windows.Forms.ComboBox()
        Me.chkeBayEnabled = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cmbReverbCategory = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbReverbCondition = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtReverbMake = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtReverbModel = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtReverbFinish = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtReverbTitle = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtReverbPrice = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmbReverbShippingPolicy = New System.Windows.Forms.ComboBox()
        Me.chkReverbEnabled = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtDescription = New Ebay_Helper_Mark_II.HtmlEditor()
        Me.btnSaveTemplate = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Template Name"
        '
        'txtTemplateName
        '
        Me.txtTemplateName.Location = New System.Drawing.Point(140, 12)
        Me.txtTemplateName.Name = "txtTemplateName"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(140, 39)
        Me.txtName.Name = "txtName"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Title"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(140, 66)
        Me.txtTitle.Name = "txtTitle"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Brand"
        '
        'txtBrand
        '
        Me.txtBrand.Location = New System.Drawing.Point(140, 93)
        Me.txtBrand.Name = "txtBrand"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Instrument"
        '
        'txtInstrument
        '
        Me.txtInstrument.Location = New System.Drawing.Point(140, 120)
        Me.txtInstrument.Name = "txtInstrument"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Model"
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(140, 147)
        Me.txtModel.Name = "txtModel"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Type"
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(140, 174)
        Me.txtType.Name = "txtType"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Key"
        '
        'txtKey
        '
        Me.txtKey.Location = New System.Drawing.Point(140, 201)
        Me.txtKey.Name = "txtKey"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Body Material"
        '
        'txtBodyMaterial
        '
        Me.txtBodyMaterial.Location = New System.Drawing.Point(140, 228)
        Me.txtBodyMaterial.Name = "txtBodyMaterial"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Headjoint Material"
        '
        'txtHeadjointMaterial
        '
        Me.txtHeadjointMaterial.Location = New System.Drawing.Point(140, 255)
        Me.txtHeadjointMaterial.Name = "txtHeadjointMaterial"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Bell Material"
        '
        'txtBellMaterial
        '
        Me.txtBellMaterial.Location = New System.Drawing.Point(140, 282)
        Me.txtBellMaterial.Name = "txtBellMaterial"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Finish"
        '
        'cmbFinish
        '
        Me.cmbFinish.Location = New System.Drawing.Point(140, 309)
        Me.cmbFinish.Name = "cmbFinish"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 339)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Finish Material"
        '
        'txtFinishMaterial
        '
        Me.txtFinishMaterial.Location = New System.Drawing.Point(140, 336)
        Me.txtFinishMaterial.Name = "txtFinishMaterial"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 366)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Experience Level"
        '
        'cmbExperienceLevel
        '
        Me.cmbExperienceLevel.Location = New System.Drawing.Point(140, 363)
        Me.cmbExperienceLevel.Name = "cmbExperienceLevel"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 393)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Set Includes"
        '
        'txtSetIncludes
        '
        Me.txtSetIncludes.Location = New System.Drawing.Point(140, 390)
        Me.txtSetIncludes.Name = "txtSetIncludes"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 420)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "For Instrument"
        '
        'txtForInstrument
        '
        Me.txtForInstrument.Location = New System.Drawing.Point(140, 417)
        Me.txtForInstrument.Name = "txtForInstrument"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 447)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Category"
        '
        'cmbCategory
        '
        Me.cmbCategory.Location = New System.Drawing.Point(140, 444)
        Me.cmbCategory.Name = "cmbCategory"
        '
        'chkHistoric
        '
        Me.chkHistoric.AutoSize = True
        Me.chkHistoric.Location = New System.Drawing.Point(140, 471)
        Me.chkHistoric.Name = "chkHistoric"
        Me.chkHistoric.Text = "Historic"
        '
        'chkMAP
        '
        Me.chkMAP.AutoSize = True
        Me.chkMAP.Location = New System.Drawing.Point(140, 498)
        Me.chkMAP.Name = "chkMAP"
        Me.chkMAP.Text = "MAP"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(290, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Website Categories"
        '
        'cmbWebsiteCategories
        '
        Me.cmbWebsiteCategories.Location = New System.Drawing.Point(450, 12)
        Me.cmbWebsiteCategories.Name = "cmbWebsiteCategories"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(290, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Website Price"
        '
        'txtWebsitePrice
        '
        Me.txtWebsitePrice.Location = New System.Drawing.Point(450, 39)
        Me.txtWebsitePrice.Name = "txtWebsitePrice"
        '
        'chkWebsiteEnabled
        '
        Me.chkWebsiteEnabled.AutoSize = True
        Me.chkWebsiteEnabled.Location = New System.Drawing.Point(450, 66)
        Me.chkWebsiteEnabled.Name = "chkWebsiteEnabled"
        Me.chkWebsiteEnabled.Text = "Website Enabled"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(290, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "eBay Category"
        '
        'cmbeBayCategory
        '
        Me.cmbeBayCategory.Location = New System.Drawing.Point(450, 93)
        Me.cmbeBayCategory.Name = "cmbeBayCategory"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(290, 123)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "eBay Store Category"
        '
        'cmbeBayStoreCategory
        '
        Me.cmbeBayStoreCategory.Location = New System.Drawing.Point(450, 120)
        Me.cmbeBayStoreCategory.Name = "cmbeBayStoreCategory"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(290, 150)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "eBay Condition"
        '
        'cmbeBayCondition
        '
        Me.cmbeBayCondition.Location = New System.Drawing.Point(450, 147)
        Me.cmbeBayCondition.Name = "cmbeBayCondition"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(290, 177)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "eBay Condition Description"
        '
        'txteBayConditionDescription
        '
        Me.txteBayConditionDescription.Location = New System.Drawing.Point(450, 174)
        Me.txteBayConditionDescription.Name = "txteBayConditionDescription"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(290, 204)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "eBay Description"
        '
        'txteBayDescription
        '
        Me.txteBayDescription.Location = New System.Drawing.Point(450, 201)
        Me.txteBayDescription.Name = "txteBayDescription"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(290, 231)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "eBay Price"
        '
        'txteBayPrice
        '
        Me.txteBayPrice.Location = New System.Drawing.Point(450, 228)
        Me.txteBayPrice.Name = "txteBayPrice"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(290, 258)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "eBay Shipping Policy"
        '
        'cmbeBayShippingPolicy
        '
        Me.cmbeBayShippingPolicy.Location = New System.Drawing.Point(450, 255)
        Me.cmbeBayShippingPolicy.Name = "cmbeBayShippingPolicy"
        '
        'chkeBayEnabled
        '
        Me.chkeBayEnabled.AutoSize = True
        Me.chkeBayEnabled.Location = New System.Drawing.Point(450, 282)
        Me.chkeBayEnabled.Name = "chkeBayEnabled"
        Me.chkeBayEnabled.Text = "eBay Enabled"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(290, 312)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Reverb Category"
        '
        'cmbReverbCategory
        '
        Me.cmbReverbCategory.Location = New System.Drawing.Point(450, 309)
        Me.cmbReverbCategory.Name = "cmbReverbCategory"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(290, 339)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Reverb Condition"
        '
        'cmbReverbCondition
        '
        Me.cmbReverbCondition.Location = New System.Drawing.Point(450, 336)
        Me.cmbReverbCondition.Name = "cmbReverbCondition"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(290, 366)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Reverb Make"
        '
        'txtReverbMake
        '
        Me.txtReverbMake.Location = New System.Drawing.Point(450, 363)
        Me.txtReverbMake.Name = "txtReverbMake"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(290, 393)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Reverb Model"
        '
        'txtReverbModel
        '
        Me.txtReverbModel.Location = New System.Drawing.Point(450, 390)
        Me.txtReverbModel.Name = "txtReverbModel"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(290, 420)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Reverb Finish"
        '
        'txtReverbFinish
        '
        Me.txtReverbFinish.Location = New System.Drawing.Point(450, 417)
        Me.txtReverbFinish.Name = "txtReverbFinish"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(290, 447)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Reverb Title"
        '
        'txtReverbTitle
        '
        Me.txtReverbTitle.Location = New System.Drawing.Point(450, 444)
        Me.txtReverbTitle.Name = "txtReverbTitle"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(290, 474)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Reverb Price"
        '
        'txtReverbPrice
        '
        Me.txtReverbPrice.Location = New System.Drawing.Point(450, 471)
        Me.txtReverbPrice.Name = "txtReverbPrice"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(290, 501)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Reverb Shipping Policy"
        '
        'cmbReverbShippingPolicy
        '
        Me.cmbReverbShippingPolicy.Location = New System.Drawing.Point(450, 498)
        Me.cmbReverbShippingPolicy.Name = "cmbReverbShippingPolicy"
        '
        'chkReverbEnabled
        '
        Me.chkReverbEnabled.AutoSize = True
        Me.chkReverbEnabled.Location = New System.Drawing.Point(450, 525)
        Me.chkReverbEnabled.Name = "chkReverbEnabled"
        Me.chkReverbEnabled.Text = "Reverb Enabled"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(12, 555)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(140, 552)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(431, 120)
        '
        'btnSaveTemplate
        '
        Me.btnSaveTemplate.Location = New System.Drawing.Point(450, 682)
        Me.btnSaveTemplate.Name = "btnSaveTemplate"
        Me.btnSaveTemplate.Size = New System.Drawing.Size(121, 23)
        Me.btnSaveTemplate.Text = "Save Template"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(590, 717)
        Me.Controls.Add(Me.btnSaveTemplate)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.chkReverbEnabled)
        Me.Controls.Add(Me.cmbReverbShippingPolicy)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.txtReverbPrice)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtReverbTitle)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtReverbFinish)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtReverbModel)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtReverbMake)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.cmbReverbCondition)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmbReverbCategory)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.chkeBayEnabled)
        Me.Controls.Add(Me.cmbeBayShippingPolicy)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txteBayPrice)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txteBayDescription)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txteBayConditionDescription)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmbeBayCondition)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmbeBayStoreCategory)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmbeBayCategory)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.chkWebsiteEnabled)
        Me.Controls.Add(Me.txtWebsitePrice)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmbWebsiteCategories)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.chkMAP)
        Me.Controls.Add(Me.chkHistoric)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtForInstrument)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtSetIncludes)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbExperienceLevel)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtFinishMaterial)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmbFinish)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtBellMaterial)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtHeadjointMaterial)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtBodyMaterial)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtKey)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtInstrument)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtBrand)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTemplateName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Ebay Helper Mark II"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents txtTemplateName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtTitle As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtBrand As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtInstrument As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtModel As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtType As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtKey As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtBodyMaterial As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtHeadjointMaterial As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txtBellMaterial As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents cmbFinish As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtFinishMaterial As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents cmbExperienceLevel As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtSetIncludes As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txtForInstrument As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents cmbCategory As ComboBox
    Friend WithEvents chkHistoric As CheckBox
    Friend WithEvents chkMAP As CheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents cmbWebsiteCategories As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txtWebsitePrice As TextBox
    Friend WithEvents chkWebsiteEnabled As CheckBox
    Friend WithEvents Label20 As Label
    Friend WithEvents cmbeBayCategory As ComboBox
    Friend WithEvents Label21 As Label
    Friend WithEvents cmbeBayStoreCategory As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents cmbeBayCondition As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txteBayConditionDescription As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents txteBayDescription As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents txteBayPrice As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents cmbeBayShippingPolicy As ComboBox
    Friend WithEvents chkeBayEnabled As CheckBox
    Friend WithEvents Label27 As Label
    Friend WithEvents cmbReverbCategory As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents cmbReverbCondition As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents txtReverbMake As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents txtReverbModel As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txtReverbFinish As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents txtReverbTitle As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents txtReverbPrice As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents cmbReverbShippingPolicy As ComboBox
    Friend WithEvents chkReverbEnabled As CheckBox
    Friend WithEvents Label35 As Label
    Friend WithEvents txtDescription As HtmlEditor
    Friend WithEvents btnSaveTemplate As Button
End Class
