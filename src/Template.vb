''' <summary>
''' Holds one product template as read/write properties, each backed by a private field. Form2
''' builds these objects from .xtp files with XmlSerializer, keys them by TemplateName, and copies
''' every value onto Form1's controls when a name is double-clicked. The serializer creates the
''' object through the public parameterless constructor and matches each public property to an XML
''' element of the same name. ReverbEnabled exposes a Boolean field as a String. WebsiteCategory and
''' EbayCondition are declared without a type, so they are Object properties over String fields.
''' </summary>
Public Class Template
    ''' <summary>
    ''' Backing fields, each read and written only through the property of the matching name. A
    ''' field whose element is absent from the XML keeps its default: Nothing for strings, False for
    ''' Booleans.
    ''' </summary>
    Private aproductname As String
    Private acategory As String
    Private adescription As String
    Private ahistoric As Boolean
    Private amap As Boolean
    Private awebsiteenabled As Boolean
    Private awebsiteprice As String
    Private awebsitecategory As String
    Private aebaytitle As String
    Private aebayprice As String
    Private aebaycategory As String
    Private aebaystorecategory As String
    Private aebaydescription As String
    Private aebaycondition As String
    Private aebayconditiondescription As String
    Private aebayshippingpolicy As String
    Private aebayenabled As Boolean
    Private abrand As String
    Private ainstrument As String
    Private amodel As String
    Private atype As String
    Private akey As String
    Private abodymaterial As String
    Private aheadjointmaterial As String
    Private abellmaterial As String
    Private afinish As String
    Private afinishmaterial As String
    Private aexperiencelevel As String
    Private asetincludes As String
    Private aforinstrument As String
    Private areverbcategory As String
    Private areverbcondition As String
    ''' <summary>
    ''' Stored as a Boolean even though the ReverbEnabled property reads and writes a String; the
    ''' conversion happens in that property.
    ''' </summary>
    Private areverbenabled As Boolean
    Private areverbmake As String
    Private areverbmodel As String
    Private areverbprice As String
    Private areverbfinish As String
    Private areverbtitle As String
    Private areverbshippingpolicy As String

    ''' <summary>
    ''' Backs TemplateName, which Form2 uses as the SortedList key, so two files with the same name
    ''' make the second Add throw and that file is reported as an error.
    ''' </summary>
    Private atemplatename As String
    ''' <summary>
    ''' A Date left unset stays at Date.MinValue.
    ''' </summary>
    Private aLastModified As Date

    ''' <summary>
    ''' XmlSerializer requires a public constructor with no parameters to create the object before
    ''' it sets the properties, so this must stay even though it is empty.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property ProductName() As String
        Get
            Return aproductname
        End Get
        Set(ByVal value As String)
            aproductname = value
        End Set
    End Property
    Public Property Category() As String
        Get
            Return acategory
        End Get
        Set(ByVal value As String)
            acategory = value
        End Set
    End Property
    ''' <summary>
    ''' Form2 assigns this to the description editor's BodyHTML rather than to a Text property, so
    ''' the stored text is treated as HTML.
    ''' </summary>
    Public Property Description() As String
        Get
            Return adescription
        End Get
        Set(ByVal value As String)
            adescription = value
        End Set
    End Property
    ''' <summary>
    ''' Boolean properties are read by XmlSerializer as xs:boolean; element text it cannot convert
    ''' makes the whole file fail, and Form2 then shows its error message for that template.
    ''' </summary>
    Public Property Historic() As Boolean
        Get
            Return ahistoric
        End Get
        Set(ByVal value As Boolean)
            ahistoric = value
        End Set
    End Property
    Public Property MAP() As Boolean
        Get
            Return amap
        End Get
        Set(ByVal value As Boolean)
            amap = value
        End Set
    End Property
    Public Property WebsiteEnabled() As Boolean
        Get
            Return awebsiteenabled
        End Get
        Set(ByVal value As Boolean)
            awebsiteenabled = value
        End Set
    End Property
    ''' <summary>
    ''' Prices are kept as text and copied to the price text boxes unchanged; nothing here checks
    ''' that they are numbers.
    ''' </summary>
    Public Property WebsitePrice() As String
        Get
            Return awebsiteprice
        End Get
        Set(ByVal value As String)
            awebsiteprice = value
        End Set
    End Property
    ''' <summary>
    ''' Declared without As, this property is of type Object. The setter converts whatever it is
    ''' given into the String field, and Form2 assigns the result to the category combo box text.
    ''' </summary>
    Public Property WebsiteCategory()
        Get
            Return awebsitecategory
        End Get
        Set(ByVal value)
            awebsitecategory = value
        End Set
    End Property

    Public Property EbayTitle() As String
        Get
            Return aebaytitle
        End Get
        Set(ByVal value As String)
            aebaytitle = value
        End Set
    End Property
    Public Property EbayPrice() As String
        Get
            Return aebayprice
        End Get
        Set(ByVal value As String)
            aebayprice = value
        End Set
    End Property
    Public Property EbayCategory() As String
        Get
            Return aebaycategory
        End Get
        Set(ByVal value As String)
            aebaycategory = value
        End Set
    End Property
    Public Property EbayStoreCategory() As String
        Get
            Return aebaystorecategory
        End Get
        Set(ByVal value As String)
            aebaystorecategory = value
        End Set
    End Property
    Public Property EbayDescription() As String
        Get
            Return aebaydescription
        End Get
        Set(ByVal value As String)
            aebaydescription = value
        End Set
    End Property
    ''' <summary>
    ''' Also typed Object. Form2 is the only caller shown that wraps the assignment of this
    ''' property's value in a Try, leaving the condition combo box unchanged if the assignment
    ''' throws.
    ''' </summary>
    Public Property EbayCondition()
        Get
            Return aebaycondition
        End Get
        Set(ByVal value)
            aebaycondition = value
        End Set
    End Property
    Public Property EbayConditionDescription() As String
        Get
            Return aebayconditiondescription
        End Get
        Set(ByVal value As String)
            aebayconditiondescription = value
        End Set
    End Property
    ''' <summary>
    ''' The property name is also the XML element name XmlSerializer reads, so renaming it would
    ''' stop existing .xtp files from filling this value. Form2 refers to it by this exact name.
    ''' </summary>
    Public Property EbayShippingPolict() As String
        Get
            Return aebayshippingpolicy
        End Get
        Set(ByVal value As String)
            aebayshippingpolicy = value
        End Set
    End Property
    Public Property EbayEnabled() As Boolean
        Get
            Return aebayenabled
        End Get
        Set(ByVal value As Boolean)
            aebayenabled = value
        End Set
    End Property

    Public Property Brand() As String
        Get
            Return abrand
        End Get
        Set(ByVal value As String)
            abrand = value
        End Set
    End Property
    Public Property Instrument() As String
        Get
            Return ainstrument
        End Get
        Set(ByVal value As String)
            ainstrument = value
        End Set
    End Property
    Public Property Model() As String
        Get
            Return amodel
        End Get
        Set(ByVal value As String)
            amodel = value
        End Set
    End Property
    Public Property Type() As String
        Get
            Return atype
        End Get
        Set(ByVal value As String)
            atype = value
        End Set
    End Property
    Public Property Key() As String
        Get
            Return akey
        End Get
        Set(ByVal value As String)
            akey = value
        End Set
    End Property
    Public Property BodyMaterial() As String
        Get
            Return abodymaterial
        End Get
        Set(ByVal value As String)
            abodymaterial = value
        End Set
    End Property
    Public Property HeadjointMaterial() As String
        Get
            Return aheadjointmaterial
        End Get
        Set(ByVal value As String)
            aheadjointmaterial = value
        End Set
    End Property
    Public Property BellMaterial() As String
        Get
            Return abellmaterial
        End Get
        Set(ByVal value As String)
            abellmaterial = value
        End Set
    End Property
    Public Property Finish() As String
        Get
            Return afinish
        End Get
        Set(ByVal value As String)
            afinish = value
        End Set
    End Property
    Public Property FinishMaterial() As String
        Get
            Return afinishmaterial
        End Get
        Set(ByVal value As String)
            afinishmaterial = value
        End Set
    End Property
    Public Property ExperienceLevel() As String
        Get
            Return aexperiencelevel
        End Get
        Set(ByVal value As String)
            aexperiencelevel = value
        End Set
    End Property
    Public Property SetIncludes() As String
        Get
            Return asetincludes
        End Get
        Set(ByVal value As String)
            asetincludes = value
        End Set
    End Property
    Public Property ForInstrument() As String
        Get
            Return aforinstrument
        End Get
        Set(ByVal value As String)
            aforinstrument = value
        End Set
    End Property
    Public Property ReverbCategory() As String
        Get
            Return areverbcategory
        End Get
        Set(ByVal value As String)
            areverbcategory = value
        End Set
    End Property
    Public Property ReverbCondition() As String
        Get
            Return areverbcondition
        End Get
        Set(ByVal value As String)
            areverbcondition = value
        End Set
    End Property
    ''' <summary>
    ''' Presents the Boolean field as a String. The getter converts it to "True" or "False", and
    ''' Form2 converts that back with CType to check the Reverb box.
    ''' </summary>
    Public Property ReverbEnabled() As String
        Get
            Return areverbenabled
        End Get
        Set(ByVal value As String)
            Try
                ' Assigning a String to the Boolean uses Visual Basic conversion. For example,
                ' "True" or "false" in any case converts as written, "1" or "2" becomes True, and
                ' "0" becomes False.
                areverbenabled = value
            Catch ex As InvalidCastException
                ' An InvalidCastException is raised for text that is neither a Boolean word nor a
                ' number, for example "yes".
                areverbenabled = False 'an empty or unknown value is not enabled
            End Try
        End Set
    End Property
    Public Property ReverbMake() As String
        Get
            Return areverbmake
        End Get
        Set(ByVal value As String)
            areverbmake = value
        End Set
    End Property
    Public Property ReverbModel() As String
        Get
            Return areverbmodel
        End Get
        Set(ByVal value As String)
            areverbmodel = value
        End Set
    End Property
    Public Property ReverbPrice() As String
        Get
            Return areverbprice
        End Get
        Set(ByVal value As String)
            areverbprice = value
        End Set
    End Property
    Public Property ReverbFinish() As String
        Get
            Return areverbfinish
        End Get
        Set(ByVal value As String)
            areverbfinish = value
        End Set
    End Property
    Public Property ReverbTitle() As String
        Get
            Return areverbtitle
        End Get
        Set(ByVal value As String)
            areverbtitle = value
        End Set
    End Property
    Public Property ReverbShippingPolicy() As String
        Get
            Return areverbshippingpolicy
        End Get
        Set(ByVal value As String)
            areverbshippingpolicy = value
        End Set
    End Property
    ''' <summary>
    ''' Form2 lists templates by this name in sorted key order. Its search box keeps only the names
    ''' that contain the typed text, and String.Contains makes that match case-sensitive.
    ''' </summary>
    Public Property TemplateName() As String
        Get
            Return atemplatename
        End Get
        Set(ByVal value As String)
            atemplatename = value
        End Set
    End Property
    ''' <summary>
    ''' Serialized as an xs:dateTime element.
    ''' </summary>
    Public Property LastModified() As Date
        Get
            Return aLastModified
        End Get
        Set(ByVal value As Date)
            aLastModified = value
        End Set
    End Property
End Class
