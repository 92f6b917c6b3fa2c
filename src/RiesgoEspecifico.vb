''' <summary>
''' Defines the classes and enums that XmlSerializer maps to and from ProcesosEIAC documents in the
''' namespace set on each type. ProcesosEIAC is the root element and holds Lote, Proceso and a mixed
''' list of objects; the risk classes nest Cobertura, Limite, Franquicia, Beneficiario, Figura and
''' Dato entries below them. Each property only passes through to a private field, so XmlSerializer
''' alone decides what appears in the XML. An optional value-type element is written only when its
''' paired ...Specified flag is True. Object-typed properties take their element name from the
''' runtime type of the value, and enums are written as member names.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_riesgoRiesgo

    ''' <summary>
    ''' Fields and properties are declared in the same order, and XmlSerializer writes child
    ''' elements in declaration order. Moving a property therefore changes the element order of the
    ''' output, which a schema-ordered reader may reject.
    ''' </summary>
    Private numeroOrdenField As UInteger
    ''' <summary>
    ''' Value types cannot be Nothing, so this flag records whether NumeroOrden is present at all.
    ''' XmlSerializer pairs it with NumeroOrden through the ...Specified naming pattern.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    Private descripcionRiesgoField As String
    ''' <summary>
    ''' FechaInicio has no Specified flag, so it is always written. An instance that never had it
    ''' set writes Date.MinValue, the year-one date.
    ''' </summary>
    Private fechaInicioField As Date
    ''' <summary>
    ''' Holds at most one of the twenty-two risk objects listed on the Item property. Its runtime
    ''' type decides which element is written.
    ''' </summary>
    Private itemField As Object
    Private fechaFinField As Date
    Private fechaFinFieldSpecified As Boolean
    Private datosCoberturasField() As n_tipo_coberturaCobertura
    Private beneficiariosField() As n_tipo_beneficiarioBeneficiario
    Private otrasFigurasField() As n_tipo_figuraFigura
    Private otrosDatosField() As n_tipo_otrodatoDato

    ''' <summary>
    ''' Assigning a value here is not enough to emit it. With NumeroOrden = 3 and
    ''' NumeroOrdenSpecified = False no element is written; with both set, the output contains
    ''' NumeroOrden with text 3.
    ''' </summary>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. On deserialization XmlSerializer sets it
    ''' True when a NumeroOrden element was read, so readers should test it before trusting a zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing string makes XmlSerializer omit the element. An empty string still writes an empty
    ''' element.
    ''' </summary>
    Public Property DescripcionRiesgo() As String
        Get
            Return Me.descripcionRiesgoField
        End Get
        Set(value As String)
            Me.descripcionRiesgoField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType "date" writes only the calendar part, as yyyy-MM-dd, and the time of day is
    ''' dropped. Any time set in code does not survive a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaInicio() As Date
        Get
            Return Me.fechaInicioField
        End Get
        Set(value As Date)
            Me.fechaInicioField = value
        End Set
    End Property

    ''' <summary>
    ''' This is an XML choice between the listed elements, and the element name comes from the
    ''' value's runtime type: a tipo_riesgohogar instance is written as RiesgoHogar. A value of an
    ''' unlisted type makes Serialize throw InvalidOperationException, and Nothing writes no
    ''' element. On reading, the element name decides which class is created, so callers test the
    ''' result with TypeOf. The choice sits between FechaInicio and FechaFin in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OtrosDanos", GetType(tipo_otrosdanos)),
     System.Xml.Serialization.XmlElementAttribute("OtrosMultirriesgos", GetType(tipo_otrosmultirriesgos)),
     System.Xml.Serialization.XmlElementAttribute("OtrosRiesgos", GetType(tipo_otrosriesgos)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAccidentes", GetType(tipo_riesgoaccidentes)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAsistenciaSanitaria", GetType(tipo_riesgoasistenciasanitaria)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAsistenciaViaje", GetType(tipo_riesgoasistenciaviaje)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAutos", GetType(tipo_riesgoautos)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoCaucion", GetType(tipo_riesgocaucion)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoComercios", GetType(tipo_riesgocomercios)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoComunidades", GetType(tipo_riesgocomunidades)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoConstruccion", GetType(tipo_riesgoconstruccion)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoCredito", GetType(tipo_riesgocredito)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoDecesos", GetType(tipo_riesgodecesos)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoDefensaJuridica", GetType(tipo_riesgodefensajuridica)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoHogar", GetType(tipo_riesgohogar)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoIncendios", GetType(tipo_riesgoincendios)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoIndustriales", GetType(tipo_riesgoindustriales)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoPerdidasDiversas", GetType(tipo_riesgoperdidasdiversas)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoRC", GetType(tipo_riesgoRC)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoSalud", GetType(tipo_riesgosalud)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoTransportes", GetType(tipo_riesgotransportes)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoVida", GetType(tipo_riesgovida))>
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(value As Object)
            Me.itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike FechaInicio, this date is optional. It is emitted only when FechaFinSpecified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaFin() As Date
        Get
            Return Me.fechaFinField
        End Get
        Set(value As Date)
            Me.fechaFinField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaFinSpecified() As Boolean
        Get
            Return Me.fechaFinFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fechaFinFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a DatosCoberturas wrapper that holds one Cobertura element per array entry. A
    ''' Nothing array omits the wrapper, and IsNullable False means Nothing entries inside the array
    ''' are skipped rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Cobertura", IsNullable:=False)>
    Public Property DatosCoberturas() As n_tipo_coberturaCobertura()
        Get
            Return Me.datosCoberturasField
        End Get
        Set(value As n_tipo_coberturaCobertura())
            Me.datosCoberturasField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper pattern as DatosCoberturas, with Beneficiario child elements under a
    ''' Beneficiarios wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Beneficiario", IsNullable:=False)>
    Public Property Beneficiarios() As n_tipo_beneficiarioBeneficiario()
        Get
            Return Me.beneficiariosField
        End Get
        Set(value As n_tipo_beneficiarioBeneficiario())
            Me.beneficiariosField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an OtrasFiguras wrapper holding Figura elements. Each Figura carries only its
    ''' ClaseFigura value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Figura", IsNullable:=False)>
    Public Property OtrasFiguras() As n_tipo_figuraFigura()
        Get
            Return Me.otrasFigurasField
        End Get
        Set(value As n_tipo_figuraFigura())
            Me.otrasFigurasField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an OtrosDatos wrapper holding Dato elements. Nothing entries are left out.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=False)>
    Public Property OtrosDatos() As n_tipo_otrodatoDato()
        Get
            Return Me.otrosDatosField
        End Get
        Set(value As n_tipo_otrodatoDato())
            Me.otrosDatosField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one Cobertura element inside a risk's DatosCoberturas. Because the type is anonymous,
''' the element name comes from the parent's XmlArrayItem and the class name never appears in the
''' XML.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_coberturaCobertura

    Private numeroOrdenField As UInteger
    Private numeroOrdenFieldSpecified As Boolean
    ''' <summary>
    ''' Reference-type text field. Nothing omits the IdCobertura element.
    ''' </summary>
    Private idCoberturaField As String
    Private descripcionCoberturaField As String
    Private fechaInicioField As Date
    ''' <summary>
    ''' Here FechaInicio is optional, unlike on the risk class, so both dates of a cover need their
    ''' flags set to be written.
    ''' </summary>
    Private fechaInicioFieldSpecified As Boolean
    Private fechaFinField As Date
    Private fechaFinFieldSpecified As Boolean
    ''' <summary>
    ''' A Decimal keeps its scale and is written with the invariant culture. For example, 150000.50D
    ''' is emitted as the text 150000.50 whatever the machine's regional settings are.
    ''' </summary>
    Private capitalAseguradoField As Decimal
    Private capitalAseguradoFieldSpecified As Boolean
    ''' <summary>
    ''' The nested limits and the franquicias below are independent arrays with no cross-check
    ''' between them.
    ''' </summary>
    Private datosLimitesAseguradosField() As n_tipo_limiteLimite
    Private datosFranquiciasField() As n_tipo_franquiciaFranquicia
    ''' <summary>
    ''' A single nested object, not an array. Nothing omits the DatosImportes element.
    ''' </summary>
    Private datosImportesField As tipo_importes

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property IdCobertura() As String
        Get
            Return Me.idCoberturaField
        End Get
        Set(value As String)
            Me.idCoberturaField = value
        End Set
    End Property

    Public Property DescripcionCobertura() As String
        Get
            Return Me.descripcionCoberturaField
        End Get
        Set(value As String)
            Me.descripcionCoberturaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaInicio() As Date
        Get
            Return Me.fechaInicioField
        End Get
        Set(value As Date)
            Me.fechaInicioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaInicioSpecified() As Boolean
        Get
            Return Me.fechaInicioFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fechaInicioFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaFin() As Date
        Get
            Return Me.fechaFinField
        End Get
        Set(value As Date)
            Me.fechaFinField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaFinSpecified() As Boolean
        Get
            Return Me.fechaFinFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fechaFinFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when CapitalAseguradoSpecified is True. Zero with the flag set still writes an
    ''' element with the text 0.
    ''' </summary>
    Public Property CapitalAsegurado() As Decimal
        Get
            Return Me.capitalAseguradoField
        End Get
        Set(value As Decimal)
            Me.capitalAseguradoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property CapitalAseguradoSpecified() As Boolean
        Get
            Return Me.capitalAseguradoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.capitalAseguradoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps Limite elements under DatosLimitesAsegurados. Each entry is an n_tipo_limiteLimite.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Limite", IsNullable:=False)>
    Public Property DatosLimitesAsegurados() As n_tipo_limiteLimite()
        Get
            Return Me.datosLimitesAseguradosField
        End Get
        Set(value As n_tipo_limiteLimite())
            Me.datosLimitesAseguradosField = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps Franquicia elements under DatosFranquicias. Each entry is an
    ''' n_tipo_franquiciaFranquicia.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Franquicia", IsNullable:=False)>
    Public Property DatosFranquicias() As n_tipo_franquiciaFranquicia()
        Get
            Return Me.datosFranquiciasField
        End Get
        Set(value As n_tipo_franquiciaFranquicia())
            Me.datosFranquiciasField = value
        End Set
    End Property

    ''' <summary>
    ''' No XmlArray or XmlElement attribute is present, so the element takes the property name
    ''' DatosImportes.
    ''' </summary>
    Public Property DatosImportes() As tipo_importes
        Get
            Return Me.datosImportesField
        End Get
        Set(value As tipo_importes)
            Me.datosImportesField = value
        End Set
    End Property
End Class

''' <summary>
''' One Limite entry of a cover. The minimum and maximum amounts are each optional and are not
''' checked against each other.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_limiteLimite

    Private numeroOrdenField As UInteger
    Private numeroOrdenFieldSpecified As Boolean
    ''' <summary>
    ''' ClaseLimite has no Specified flag, so it is always written. A new instance writes AA, the
    ''' zero-valued first member of claves_claselimite, unless a value is assigned.
    ''' </summary>
    Private claseLimiteField As claves_claselimite
    Private descripcionLimiteField As String
    ''' <summary>
    ''' The maximum and minimum each have their own flag. Either one, both or neither may be
    ''' present, and nothing enforces minimum &lt;= maximum.
    ''' </summary>
    Private limiteMaximoField As Decimal
    Private limiteMaximoFieldSpecified As Boolean
    Private limiteMinimoField As Decimal
    Private limiteMinimoFieldSpecified As Boolean

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property ClaseLimite() As claves_claselimite
        Get
            Return Me.claseLimiteField
        End Get
        Set(value As claves_claselimite)
            Me.claseLimiteField = value
        End Set
    End Property

    ''' <summary>
    ''' Optional free text. Nothing omits the element.
    ''' </summary>
    Public Property DescripcionLimite() As String
        Get
            Return Me.descripcionLimiteField
        End Get
        Set(value As String)
            Me.descripcionLimiteField = value
        End Set
    End Property

    ''' <summary>
    ''' Emitted only with LimiteMaximoSpecified = True.
    ''' </summary>
    Public Property LimiteMaximo() As Decimal
        Get
            Return Me.limiteMaximoField
        End Get
        Set(value As Decimal)
            Me.limiteMaximoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property LimiteMaximoSpecified() As Boolean
        Get
            Return Me.limiteMaximoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.limiteMaximoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Emitted only with LimiteMinimoSpecified = True.
    ''' </summary>
    Public Property LimiteMinimo() As Decimal
        Get
            Return Me.limiteMinimoField
        End Get
        Set(value As Decimal)
            Me.limiteMinimoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property LimiteMinimoSpecified() As Boolean
        Get
            Return Me.limiteMinimoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.limiteMinimoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One Franquicia entry of a cover. Its amounts travel as a choice list of decimals whose element
''' names are held in a parallel array.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_franquiciaFranquicia

    Private numeroOrdenField As UInteger
    Private numeroOrdenFieldSpecified As Boolean
    ''' <summary>
    ''' Always written. An unset value writes the zero-valued member of claves_franquicia.
    ''' </summary>
    Private claseFranquiciaField As claves_franquicia
    Private descripcionFranquiciaField As String
    ''' <summary>
    ''' Items and itemsElementName are parallel arrays: entry i of the second names the element for
    ''' entry i of the first.
    ''' </summary>
    Private itemsField() As Decimal
    Private itemsElementNameField() As ItemsChoiceType
    ''' <summary>
    ''' Periodo and PeriodoCarencia share the claves_periodo type but each has its own flag and
    ''' units count, so one can be written without the other.
    ''' </summary>
    Private periodoField As claves_periodo
    Private periodoFieldSpecified As Boolean
    Private periodoFranquiciaUdsField As UInteger
    Private periodoFranquiciaUdsFieldSpecified As Boolean
    Private porcentajeField As Decimal
    Private porcentajeFieldSpecified As Boolean
    Private periodoCarenciaField As claves_periodo
    Private periodoCarenciaFieldSpecified As Boolean
    Private periodoCarenciaUdsField As UInteger
    Private periodoCarenciaUdsFieldSpecified As Boolean

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property ClaseFranquicia() As claves_franquicia
        Get
            Return Me.claseFranquiciaField
        End Get
        Set(value As claves_franquicia)
            Me.claseFranquiciaField = value
        End Set
    End Property

    Public Property DescripcionFranquicia() As String
        Get
            Return Me.descripcionFranquiciaField
        End Get
        Set(value As String)
            Me.descripcionFranquiciaField = value
        End Set
    End Property

    ''' <summary>
    ''' All three choices are Decimal, so the type cannot pick the element name and
    ''' XmlChoiceIdentifier defers to ItemsElementName instead. With Items = {100D, 500D} and
    ''' ItemsElementName = {ValorMinimo, ValorMaximo}, the output is a ValorMinimo element of 100
    ''' followed by a ValorMaximo element of 500. On reading, both arrays are filled in document
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ValorExacto", GetType(Decimal)),
     System.Xml.Serialization.XmlElementAttribute("ValorMaximo", GetType(Decimal)),
     System.Xml.Serialization.XmlElementAttribute("ValorMinimo", GetType(Decimal)),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")>
    Public Property Items() As Decimal()
        Get
            Return Me.itemsField
        End Get
        Set(value As Decimal())
            Me.itemsField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this array out of the XML, because it only labels Items. It must be at least
    ''' as long as Items: a Nothing or shorter array makes serialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),
     System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ItemsElementName() As ItemsChoiceType()
        Get
            Return Me.itemsElementNameField
        End Get
        Set(value As ItemsChoiceType())
            Me.itemsElementNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Emitted only with PeriodoSpecified = True.
    ''' </summary>
    Public Property Periodo() As claves_periodo
        Get
            Return Me.periodoField
        End Get
        Set(value As claves_periodo)
            Me.periodoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PeriodoSpecified() As Boolean
        Get
            Return Me.periodoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.periodoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' UInteger count paired with its own flag. It is written independently of whether Periodo is
    ''' present.
    ''' </summary>
    Public Property PeriodoFranquiciaUds() As UInteger
        Get
            Return Me.periodoFranquiciaUdsField
        End Get
        Set(value As UInteger)
            Me.periodoFranquiciaUdsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PeriodoFranquiciaUdsSpecified() As Boolean
        Get
            Return Me.periodoFranquiciaUdsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.periodoFranquiciaUdsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal written with the invariant culture. It appears only with PorcentajeSpecified = True.
    ''' </summary>
    Public Property Porcentaje() As Decimal
        Get
            Return Me.porcentajeField
        End Get
        Set(value As Decimal)
            Me.porcentajeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PorcentajeSpecified() As Boolean
        Get
            Return Me.porcentajeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.porcentajeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same claves_periodo type as Periodo, with a separate PeriodoCarenciaSpecified flag.
    ''' </summary>
    Public Property PeriodoCarencia() As claves_periodo
        Get
            Return Me.periodoCarenciaField
        End Get
        Set(value As claves_periodo)
            Me.periodoCarenciaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PeriodoCarenciaSpecified() As Boolean
        Get
            Return Me.periodoCarenciaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.periodoCarenciaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when PeriodoCarenciaUdsSpecified is True. Zero with the flag set still writes
    ''' an element with the text 0.
    ''' </summary>
    Public Property PeriodoCarenciaUds() As UInteger
        Get
            Return Me.periodoCarenciaUdsField
        End Get
        Set(value As UInteger)
            Me.periodoCarenciaUdsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PeriodoCarenciaUdsSpecified() As Boolean
        Get
            Return Me.periodoCarenciaUdsFieldSpecified
        End Get
        Set(value As Boolean)
            Me.periodoCarenciaUdsFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One Beneficiario entry of a risk. It mixes an optional NumeroOrden with a mandatory Orden.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_beneficiarioBeneficiario

    Private numeroOrdenField As UInteger
    Private numeroOrdenFieldSpecified As Boolean
    Private personaField As tipo_persona
    ''' <summary>
    ''' Orden has no Specified flag, so it is always written and an unset instance writes 0. This
    ''' differs from NumeroOrden, which is omitted unless flagged.
    ''' </summary>
    Private ordenField As UInteger
    Private descripcionBeneficiarioField As String

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nested tipo_persona element. Nothing omits it.
    ''' </summary>
    Public Property Persona() As tipo_persona
        Get
            Return Me.personaField
        End Get
        Set(value As tipo_persona)
            Me.personaField = value
        End Set
    End Property

    Public Property Orden() As UInteger
        Get
            Return Me.ordenField
        End Get
        Set(value As UInteger)
            Me.ordenField = value
        End Set
    End Property

    Public Property DescripcionBeneficiario() As String
        Get
            Return Me.descripcionBeneficiarioField
        End Get
        Set(value As String)
            Me.descripcionBeneficiarioField = value
        End Set
    End Property
End Class

''' <summary>
''' Standalone anonymous type with one mandatory enum and three optional strings.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_origencontratacionOrigenContratacion

    Private numeroOrdenField As UInteger
    Private numeroOrdenFieldSpecified As Boolean
    ''' <summary>
    ''' Always written. An unset instance writes AX, the zero-valued first member of
    ''' claves_clasecontratacion.
    ''' </summary>
    Private claseContratacionField As claves_clasecontratacion
    Private descripcionClaseField As String
    ''' <summary>
    ''' The two centre strings and DescripcionClase are written only when not Nothing.
    ''' </summary>
    Private codigoCentroField As String
    Private descripcionCentroField As String

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property ClaseContratacion() As claves_clasecontratacion
        Get
            Return Me.claseContratacionField
        End Get
        Set(value As claves_clasecontratacion)
            Me.claseContratacionField = value
        End Set
    End Property

    Public Property DescripcionClase() As String
        Get
            Return Me.descripcionClaseField
        End Get
        Set(value As String)
            Me.descripcionClaseField = value
        End Set
    End Property

    Public Property CodigoCentro() As String
        Get
            Return Me.codigoCentroField
        End Get
        Set(value As String)
            Me.codigoCentroField = value
        End Set
    End Property

    Public Property DescripcionCentro() As String
        Get
            Return Me.descripcionCentroField
        End Get
        Set(value As String)
            Me.descripcionCentroField = value
        End Set
    End Property
End Class

''' <summary>
''' Named type rather than anonymous, so the schema type name is tipo_lote. The element name comes
''' from the property that holds it, Lote on the root.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_lote

    ''' <summary>
    ''' Reference-type field. Nothing omits IdLote.
    ''' </summary>
    Private idLoteField As String
    ''' <summary>
    ''' Both counters are optional UIntegers with their own flags. No relation between
    ''' NumeroFicheros and SecuenciaFichero is checked.
    ''' </summary>
    Private numeroFicherosField As UInteger
    Private numeroFicherosFieldSpecified As Boolean
    Private secuenciaFicheroField As UInteger
    Private secuenciaFicheroFieldSpecified As Boolean

    Public Property IdLote() As String
        Get
            Return Me.idLoteField
        End Get
        Set(value As String)
            Me.idLoteField = value
        End Set
    End Property

    ''' <summary>
    ''' Emitted only with NumeroFicherosSpecified = True.
    ''' </summary>
    Public Property NumeroFicheros() As UInteger
        Get
            Return Me.numeroFicherosField
        End Get
        Set(value As UInteger)
            Me.numeroFicherosField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroFicherosSpecified() As Boolean
        Get
            Return Me.numeroFicherosFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroFicherosFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Emitted only with SecuenciaFicheroSpecified = True.
    ''' </summary>
    Public Property SecuenciaFichero() As UInteger
        Get
            Return Me.secuenciaFicheroField
        End Get
        Set(value As UInteger)
            Me.secuenciaFicheroField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SecuenciaFicheroSpecified() As Boolean
        Get
            Return Me.secuenciaFicheroFieldSpecified
        End Get
        Set(value As Boolean)
            Me.secuenciaFicheroFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a list of DetalleProceso entries. tipo_proceso places it in its choice under the element
''' name DetalleProcesos.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_detalleproceso

    Private detalleProcesoField() As n_tipo_detalleprocesoDetalleProceso

    ''' <summary>
    ''' A plain XmlElement on an array means no extra wrapper: each entry becomes a DetalleProceso
    ''' element directly under DetalleProcesos. A Nothing or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DetalleProceso")>
    Public Property DetalleProceso() As n_tipo_detalleprocesoDetalleProceso()
        Get
            Return Me.detalleProcesoField
        End Get
        Set(value As n_tipo_detalleprocesoDetalleProceso())
            Me.detalleProcesoField = value
        End Set
    End Property
End Class

''' <summary>
''' One DetalleProceso entry: a class code chosen by enum type, followed by a mandatory transaction
''' and period and two optional dates.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_detalleprocesoDetalleProceso

    Private itemField As Object
    Private transaccionField As claves_transaccion
    Private periodoField As claves_periodo
    Private fechaDesdeField As Date
    Private fechaDesdeFieldSpecified As Boolean
    Private fechaHastaField As Date
    Private fechaHastaFieldSpecified As Boolean

    ''' <summary>
    ''' The four choices are distinct enum types, so a boxed enum picks the element. Item =
    ''' claves_clasepoliza.NP writes a ClasePoliza element with text NP, and
    ''' claves_claseliquidacion.LI writes ClaseLiquidacion. A plain Integer matches none of the
    ''' types and makes serialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ClaseLiquidacion", GetType(claves_claseliquidacion)),
     System.Xml.Serialization.XmlElementAttribute("ClasePoliza", GetType(claves_clasepoliza)),
     System.Xml.Serialization.XmlElementAttribute("ClaseRecibo", GetType(claves_claserecibo)),
     System.Xml.Serialization.XmlElementAttribute("ClaseSiniestro", GetType(claves_clasesiniestro))>
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(value As Object)
            Me.itemField = value
        End Set
    End Property

    ''' <summary>
    ''' No Specified flag, so Transaccion is always written, using the zero-valued member when
    ''' unset.
    ''' </summary>
    Public Property Transaccion() As claves_transaccion
        Get
            Return Me.transaccionField
        End Get
        Set(value As claves_transaccion)
            Me.transaccionField = value
        End Set
    End Property

    ''' <summary>
    ''' Mandatory here, unlike the flagged Periodo on n_tipo_franquiciaFranquicia.
    ''' </summary>
    Public Property Periodo() As claves_periodo
        Get
            Return Me.periodoField
        End Get
        Set(value As claves_periodo)
            Me.periodoField = value
        End Set
    End Property

    ''' <summary>
    ''' Optional date written as yyyy-MM-dd only when FechaDesdeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaDesde() As Date
        Get
            Return Me.fechaDesdeField
        End Get
        Set(value As Date)
            Me.fechaDesdeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaDesdeSpecified() As Boolean
        Get
            Return Me.fechaDesdeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fechaDesdeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional date written as yyyy-MM-dd only when FechaHastaSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaHasta() As Date
        Get
            Return Me.fechaHastaField
        End Get
        Set(value As Date)
            Me.fechaHastaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaHastaSpecified() As Boolean
        Get
            Return Me.fechaHastaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fechaHastaFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Process section of the root. It carries either a single process code or a DetalleProcesos list,
''' never both, because one Object field holds the choice.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_proceso

    Private itemField As Object

    ''' <summary>
    ''' A claves_codigoproceso value writes CodigoProceso, and an n_tipo_detalleproceso writes
    ''' DetalleProcesos. Any other type makes serialization throw, and Nothing writes neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CodigoProceso", GetType(claves_codigoproceso)),
     System.Xml.Serialization.XmlElementAttribute("DetalleProcesos", GetType(n_tipo_detalleproceso))>
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(value As Object)
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for the business objects of a document. Different object kinds may be interleaved in
''' any order.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class ProcesosEIACObjetos

    Private itemsField() As Object

    ''' <summary>
    ''' Each array entry picks its own element name from its runtime type, and array order is kept.
    ''' Items = {poliza, recibo, poliza} writes Poliza, Recibo, Poliza in that sequence, and reading
    ''' fills the array in document order. Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Liquidacion", GetType(tipo_liquidacion)),
     System.Xml.Serialization.XmlElementAttribute("Poliza", GetType(tipo_poliza)),
     System.Xml.Serialization.XmlElementAttribute("Recibo", GetType(tipo_recibo)),
     System.Xml.Serialization.XmlElementAttribute("Siniestro", GetType(tipo_siniestro))>
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set(value As Object())
            Me.itemsField = value
        End Set
    End Property
End Class

''' <summary>
''' Document root. XmlRoot gives the element name ProcesosEIAC in the declared namespace, so an
''' XmlSerializer built for GetType(ProcesosEIAC) reads and writes whole documents.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC"),
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC", IsNullable:=False)>
Public Class ProcesosEIAC

    ''' <summary>
    ''' The three sections are written as Lote, Proceso and Objetos in declaration order. A Nothing
    ''' section is omitted.
    ''' </summary>
    Private loteField As tipo_lote
    Private procesoField As tipo_proceso
    Private objetosField As ProcesosEIACObjetos

    Public Property Lote() As tipo_lote
        Get
            Return Me.loteField
        End Get
        Set(value As tipo_lote)
            Me.loteField = value
        End Set
    End Property

    Public Property Proceso() As tipo_proceso
        Get
            Return Me.procesoField
        End Get
        Set(value As tipo_proceso)
            Me.procesoField = value
        End Set
    End Property

    Public Property Objetos() As ProcesosEIACObjetos
        Get
            Return Me.objetosField
        End Get
        Set(value As ProcesosEIACObjetos)
            Me.objetosField = value
        End Set
    End Property
End Class

''' <summary>
''' Exists only to name the Decimal choices of Franquicia. IncludeInSchema False keeps it out of any
''' schema, and each member name must match an XmlElement name on Items exactly.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC", IncludeInSchema:=False)>
Public Enum ItemsChoiceType
    ''' <summary>
    ''' Selecting this member writes the paired Items entry as a ValorExacto element.
    ''' </summary>
    ValorExacto
    ValorMaximo
    ValorMinimo
End Enum

''' <summary>
''' XmlSerializer writes and reads enum members by name, so these identifiers are the literal codes
''' in the XML. Text that matches no member makes deserialization throw InvalidOperationException.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_accionsiniestro
    ''' <summary>
    ''' Members carry no explicit values, so they are numbered from 0 in declaration order.
    ''' Reordering changes in-memory numbers and the default of unflagged fields, but not the XML
    ''' text of an assigned value.
    ''' </summary>
    DI
    EJ
    EP
    ER
    ET
    FF
    IP
    PC
    PJ
    PF
    PP
    PR
    PS
    RE
    RP
    ST
    NI
End Enum

''' <summary>
''' Codes are written exactly as spelled here.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_anulacionpoliza
    AC
    ER
    EX
    FA
    IM
    ''' <summary>
    ''' Brackets escape the Visual Basic keyword In. The member is still named IN and is written as
    ''' the text IN.
    ''' </summary>
    [IN]
    MN
    RE
    RP
    SI
    TR
    NI
End Enum

''' <summary>
''' Codes are written exactly as spelled here, one member per allowed value.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_anulacionrecibo
    CA
    EX
    FA
    PE
    PA
    RE
    RH
    SE
    TI
    TR
    NI
End Enum

''' <summary>
''' Codes are written by name, as in the other enums.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_cargo
    AR
    CN
    CL
    CO
    IM
    IP
    RE
    NI
End Enum

''' <summary>
''' Three allowed codes. Any other text in the XML fails to deserialize.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_categoriavehiculo
    CA
    MO
    TU
End Enum

''' <summary>
''' Two allowed codes.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasecomision
    ''' <summary>
    ''' Brackets escape the keyword Me. The XML text is ME.
    ''' </summary>
    [ME]
    OT
End Enum

''' <summary>
''' Used by ClaseContratacion, where AX is the default written for an unset value.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasecontratacion
    AX
    DE
    EN
    ''' <summary>
    ''' Brackets escape the keyword Of. The XML text is OF.
    ''' </summary>
    [OF]
    EM
    OT
End Enum

''' <summary>
''' Two allowed codes, with the bracketed keyword escape again on ME.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasegestion
    CO
    [ME]
End Enum

''' <summary>
''' Sixteen allowed codes, numbered 0 to 15 in declaration order.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseinmueble
    CA
    CP
    GA
    LC
    LT
    MO
    PK
    PB
    PI
    PL
    PP
    PR
    UD
    UI
    UP
    UU
End Enum

''' <summary>
''' Type of the mandatory ClaseLimite. AA, at position 0, is what an unset limit writes.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claselimite
    AA
    ''' <summary>
    ''' Brackets escape the keyword As. The XML text is AS.
    ''' </summary>
    [AS]
    PC
    PS
    NI
End Enum

''' <summary>
''' Has a single member, so any claves_claseliquidacion assigned to DetalleProceso.Item writes a
''' ClaseLiquidacion element with the text LI.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseliquidacion
    LI
End Enum

''' <summary>
''' Eight allowed codes, written by name.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasemovimientorecibo
    AE
    AN
    CO
    DE
    DL
    EM
    EX
    LI
End Enum

''' <summary>
''' One of the enum types accepted by DetalleProceso.Item, where it produces the ClasePoliza
''' element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasepoliza
    AN
    CA
    NP
    SU
End Enum

''' <summary>
''' Entry of a risk's OtrasFiguras list. It has a single mandatory code and nothing else.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_figuraFigura

    ''' <summary>
    ''' No Specified flag, so ClaseFigura is always written. An unset entry writes the zero-valued
    ''' member of claves_figura.
    ''' </summary>
    Private claseFiguraField As claves_figura

    Public Property ClaseFigura() As claves_figura
        Get
            Return Me.claseFiguraField
        End Get
        Set(value As claves_figura)
            Me.claseFiguraField = value
        End Set
    End Property
End Class
