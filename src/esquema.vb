Option Strict On
Imports System.Xml.Serialization

''' <summary>
''' Travel assistance risk with a person, an application identifier and a trip. XmlSerializer
''' ignores SerializableAttribute; it writes the public read-write properties as child elements in
''' declaration order: Persona, IdAplicacion, Viaje. SerializableAttribute matters only to runtime
''' serializers that copy the private fields. DebuggerStepThrough makes the debugger skip over these
''' one-line accessors.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoasistenciaviaje
    Inherits Object

    ''' <summary>
    ''' Backing store only. XmlSerializer never touches private fields, so the value reaches the XML
    ''' only through the Persona property.
    ''' </summary>
    Private personaField As tipo_personafisica

    Private idAplicacionField As String

    ''' <summary>
    ''' tipo_viaje has no members. A non-null value is written as an empty Viaje element, and
    ''' Nothing writes no element. The two cases differ in the XML even though neither carries data.
    ''' </summary>
    Private viajeField As tipo_viaje

    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set(ByVal value As tipo_personafisica)
            Me.personaField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain text with no length or format check. Nothing omits the element. An empty string is
    ''' written as an empty IdAplicacion element and reads back as an empty string, not Nothing.
    ''' </summary>
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(ByVal value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property Viaje() As tipo_viaje
        Get
            Return Me.viajeField
        End Get
        Set(ByVal value As tipo_viaje)
            Me.viajeField = value
        End Set
    End Property
End Class

''' <summary>
''' Health assistance risk: the same Persona and IdAplicacion pair as the travel risk, with a
''' free-text Modalidad in place of the trip. The two classes share no base type, so code that fills
''' either one must do it separately. Elements come out as Persona, IdAplicacion, Modalidad.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoasistenciasanitaria
    Inherits Object

    Private personaField As tipo_personafisica

    Private idAplicacionField As String

    ''' <summary>
    ''' Modalidad is a String, not an enum, so any text is accepted and written unchanged. Unlike
    ''' the enum-typed members in this file, no list of allowed values is enforced.
    ''' </summary>
    Private modalidadField As String

    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set(ByVal value As tipo_personafisica)
            Me.personaField = value
        End Set
    End Property

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(ByVal value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property Modalidad() As String
        Get
            Return Me.modalidadField
        End Get
        Set(ByVal value As String)
            Me.modalidadField = value
        End Set
    End Property
End Class

''' <summary>
''' Abstract base for the multi-risk kinds: home, shop, community, industrial and other premises. A
''' property typed as this class is written with an xsi:type naming the concrete subclass. Every
''' subclass must be listed in an XmlInclude here, or XmlSerializer throws InvalidOperationException
''' when writing it. Reading also needs that xsi:type, because this class cannot be created.
''' </summary>
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_otrosmultirriesgos)),
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgoindustriales)),
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgohogar)),
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgocomunidades)),
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgocomercios)),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public MustInherit Class tipo_riesgomultirriesgo
    Inherits Object

    ''' <summary>
    ''' Address of the insured premises. Base members are written before subclass members, so
    ''' SituacionRiesgo is the first element of every multi-risk kind when it is not Nothing.
    ''' </summary>
    Private situacionRiesgoField As tipo_domicilio

    ''' <summary>
    ''' Held as a String rather than a number. Nothing omits the element, and an empty string writes
    ''' an empty Antiguedad element rather than leaving it out.
    ''' </summary>
    Private antiguedadField As String

    ''' <summary>
    ''' A new object holds 0 here. Worked case: SuperficieConstruida = 85.5D with
    ''' SuperficieConstruidaSpecified = True writes 85.5. With the flag left False nothing is
    ''' written, and reading that XML back gives 0 with the flag False.
    ''' </summary>
    Private superficieConstruidaField As Decimal

    ''' <summary>
    ''' XmlSerializer writes SuperficieConstruida only while this flag is True, and sets the flag to
    ''' True when it reads the element. Setting the area without setting the flag leaves the area
    ''' out of the XML with no error.
    ''' </summary>
    Private superficieConstruidaFieldSpecified As Boolean

    ''' <summary>
    ''' Independent of SuperficieConstruida, with its own flag, so either area can be sent without
    ''' the other. Nothing here checks that the total is at least the built area.
    ''' </summary>
    Private superficieTotalField As Decimal

    ''' <summary>
    ''' Same rule for SuperficieTotal: without this flag set to True, a value of zero or any other
    ''' value is not written.
    ''' </summary>
    Private superficieTotalFieldSpecified As Boolean

    ''' <summary>
    ''' A new object holds the enum's zero value here. On reading, an element whose text names no
    ''' member of claves_zona makes XmlSerializer throw InvalidOperationException.
    ''' </summary>
    Private zonaField As claves_zona

    ''' <summary>
    ''' Same rule for Zona. Without the flag, even a deliberately chosen enum value is dropped from
    ''' the output.
    ''' </summary>
    Private zonaFieldSpecified As Boolean

    ''' <summary>
    ''' Stays Nothing after reading XML that has no MedidasProteccion element, so callers must test
    ''' for Nothing before looping over it.
    ''' </summary>
    Private medidasProteccionField() As n_tipo_proteccionMedidaProteccion

    Public Property SituacionRiesgo() As tipo_domicilio
        Get
            Return Me.situacionRiesgoField
        End Get
        Set(ByVal value As tipo_domicilio)
            Me.situacionRiesgoField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text with the XML gYear type, such as "1998". Nothing in this class converts the
    ''' text or checks its form, so the caller must supply a value in gYear form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>
    Public Property Antiguedad() As String
        Get
            Return Me.antiguedadField
        End Get
        Set(ByVal value As String)
            Me.antiguedadField = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the exact figure given and is written with a dot as the decimal separator
    ''' whatever the current culture.
    ''' </summary>
    Public Property SuperficieConstruida() As Decimal
        Get
            Return Me.superficieConstruidaField
        End Get
        Set(ByVal value As Decimal)
            Me.superficieConstruidaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
    ''' SuperficieConstruida by name alone: the property name followed by Specified. Renaming either
    ''' property silently breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SuperficieConstruidaSpecified() As Boolean
        Get
            Return Me.superficieConstruidaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.superficieConstruidaFieldSpecified = value
        End Set
    End Property

    Public Property SuperficieTotal() As Decimal
        Get
            Return Me.superficieTotalField
        End Get
        Set(ByVal value As Decimal)
            Me.superficieTotalField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting SuperficieTotal does not touch this flag, and changing the value does not clear it.
    ''' Once True, any later value, including 0, is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SuperficieTotalSpecified() As Boolean
        Get
            Return Me.superficieTotalFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.superficieTotalFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When ZonaSpecified is True, the stored value must match a member of claves_zona. An integer
    ''' cast to the enum that matches none makes Serialize throw InvalidOperationException. With the
    ''' flag False the value is never examined.
    ''' </summary>
    Public Property Zona() As claves_zona
        Get
            Return Me.zonaField
        End Get
        Set(ByVal value As claves_zona)
            Me.zonaField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Zona never raises this flag. Setting it False after a read drops Zona from any later
    ''' write of the same object, even though Zona still holds the value read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ZonaSpecified() As Boolean
        Get
            Return Me.zonaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.zonaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A null array leaves out the MedidasProteccion wrapper element, and an empty array writes an
    ''' empty wrapper. Each item becomes a MedidaProteccion element. With IsNullable False a null
    ''' item gets no xsi:nil. The array is stored as given, so the caller's later changes to it show
    ''' through.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MedidaProteccion", IsNullable:=False)>
    Public Property MedidasProteccion() As n_tipo_proteccionMedidaProteccion()
        Get
            Return Me.medidasProteccionField
        End Get
        Set(ByVal value As n_tipo_proteccionMedidaProteccion())
            Me.medidasProteccionField = value
        End Set
    End Property
End Class

''' <summary>
''' One protection measure in a MedidasProteccion list. AnonymousType maps it to an inline type of
''' the MedidaProteccion element, so the class name never appears in the XML.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_proteccionMedidaProteccion
    Inherits Object

    ''' <summary>
    ''' UInteger matches xs:unsignedInt, from 0 to 4294967295, so a negative order number cannot be
    ''' held. It is written only when NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger

    ''' <summary>
    ''' When False, NumeroOrden is left out and the item's place is given only by array order.
    ''' Nothing here renumbers items or checks that numbers are unique or consecutive.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Identifier text for the measure. Nothing omits the element, and nothing checks that
    ''' IdSubmedida or ValorSubmedida belong to this IdMedida.
    ''' </summary>
    Private idMedidaField As String

    Private descripcionMedidaField As String

    Private idSubmedidaField As String

    ''' <summary>
    ''' Kept as text even when it holds a number, so no culture conversion is applied and the caller
    ''' sets the format.
    ''' </summary>
    Private valorSubmedidaField As String

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property IdMedida() As String
        Get
            Return Me.idMedidaField
        End Get
        Set(ByVal value As String)
            Me.idMedidaField = value
        End Set
    End Property

    Public Property DescripcionMedida() As String
        Get
            Return Me.descripcionMedidaField
        End Get
        Set(ByVal value As String)
            Me.descripcionMedidaField = value
        End Set
    End Property

    Public Property IdSubmedida() As String
        Get
            Return Me.idSubmedidaField
        End Get
        Set(ByVal value As String)
            Me.idSubmedidaField = value
        End Set
    End Property

    Public Property ValorSubmedida() As String
        Get
            Return Me.valorSubmedidaField
        End Get
        Set(ByVal value As String)
            Me.valorSubmedidaField = value
        End Set
    End Property
End Class

''' <summary>
''' Multi-risk premises that fit none of the other kinds. The base class elements are written first,
''' then this class's own elements in the order they are declared here.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_otrosmultirriesgos
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Here Actividad is declared before ClaseInmueble, and tipo_riesgoindustriales declares them
    ''' the other way round. Element order follows declaration order, so moving a property changes
    ''' the order in the XML.
    ''' </summary>
    Private actividadField As tipo_actividad

    ''' <summary>
    ''' Optional here through ClaseInmuebleSpecified, whereas tipo_riesgohogar always writes its
    ''' ClaseInmueble. Code that copies a value from the home kind into this one must also set the
    ''' flag, or the value is dropped from the output.
    ''' </summary>
    Private claseInmuebleField As claves_claseinmueble

    Private claseInmuebleFieldSpecified As Boolean

    ''' <summary>
    ''' Same optional pattern as ClaseInmueble. The two flags are independent, so this class allows
    ''' sending either value without the other.
    ''' </summary>
    Private usoInmuebleField As claves_usoinmueble

    Private usoInmuebleFieldSpecified As Boolean

    ''' <summary>
    ''' The same null, empty and shared-array rules as MedidasProteccion apply here. Each item is
    ''' written as a Rehabilitacion element.
    ''' </summary>
    Private rehabilitacionesField() As n_tipo_rehabilitacionRehabilitacion

    ''' <summary>
    ''' Written after the base elements and before ClaseInmueble. Nothing omits it.
    ''' </summary>
    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set(ByVal value As tipo_actividad)
            Me.actividadField = value
        End Set
    End Property

    Public Property ClaseInmueble() As claves_claseinmueble
        Get
            Return Me.claseInmuebleField
        End Get
        Set(ByVal value As claves_claseinmueble)
            Me.claseInmuebleField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with ClaseInmueble and hidden from the XML by XmlIgnore. Reading sets it True
    ''' only when a ClaseInmueble element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ClaseInmuebleSpecified() As Boolean
        Get
            Return Me.claseInmuebleFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.claseInmuebleFieldSpecified = value
        End Set
    End Property

    Public Property UsoInmueble() As claves_usoinmueble
        Get
            Return Me.usoInmuebleField
        End Get
        Set(ByVal value As claves_usoinmueble)
            Me.usoInmuebleField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with UsoInmueble. After a read, False means the element was absent, not that
    ''' the zero enum value was received.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property UsoInmuebleSpecified() As Boolean
        Get
            Return Me.usoInmuebleFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.usoInmuebleFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("Rehabilitacion", IsNullable:=False)>
    Public Property Rehabilitaciones() As n_tipo_rehabilitacionRehabilitacion()
        Get
            Return Me.rehabilitacionesField
        End Get
        Set(ByVal value As n_tipo_rehabilitacionRehabilitacion())
            Me.rehabilitacionesField = value
        End Set
    End Property
End Class

''' <summary>
''' One refurbishment entry in a Rehabilitaciones list, mapped to an inline type of the
''' Rehabilitacion element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_rehabilitacionRehabilitacion
    Inherits Object

    ''' <summary>
    ''' Unsigned and flag-gated like the measure's order number. A value of 3 appears in the XML
    ''' only while NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger

    Private numeroOrdenFieldSpecified As Boolean

    Private antiguedadField As String

    ''' <summary>
    ''' Free text written after Antiguedad. An empty string writes an empty Descripcion element, and
    ''' Nothing writes none.
    ''' </summary>
    Private descripcionField As String

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The year is text in gYear form, like the base Antiguedad, and nothing here checks it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>
    Public Property Antiguedad() As String
        Get
            Return Me.antiguedadField
        End Get
        Set(ByVal value As String)
            Me.antiguedadField = value
        End Set
    End Property

    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set(ByVal value As String)
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' Industrial premises. ClaseInmueble is written before Actividad because of the order declared
''' here.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoindustriales
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Optional through ClaseInmuebleSpecified. Declared first, so in this kind it comes right
    ''' after the base elements and before Actividad.
    ''' </summary>
    Private claseInmuebleField As claves_claseinmueble

    Private claseInmuebleFieldSpecified As Boolean

    ''' <summary>
    ''' Unlike tipo_otrosmultirriesgos, this kind has no UsoInmueble and no Rehabilitaciones.
    ''' Industrial premises add only a class and an activity to the base elements.
    ''' </summary>
    Private actividadField As tipo_actividad

    Public Property ClaseInmueble() As claves_claseinmueble
        Get
            Return Me.claseInmuebleField
        End Get
        Set(ByVal value As claves_claseinmueble)
            Me.claseInmuebleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ClaseInmuebleSpecified() As Boolean
        Get
            Return Me.claseInmuebleFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.claseInmuebleFieldSpecified = value
        End Set
    End Property

    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set(ByVal value As tipo_actividad)
            Me.actividadField = value
        End Set
    End Property
End Class

''' <summary>
''' Home premises.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgohogar
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Neither ClaseInmueble nor UsoInmueble has a Specified flag, so both are always written. If
    ''' never set, they carry the enum's zero value.
    ''' </summary>
    Private claseInmuebleField As claves_claseinmueble

    ''' <summary>
    ''' Written right after ClaseInmueble. With no flag, the value is checked on every write: if
    ''' claves_usoinmueble has no member equal to zero, a home object whose UsoInmueble was never
    ''' set cannot be serialized.
    ''' </summary>
    Private usoInmuebleField As claves_usoinmueble

    Public Property ClaseInmueble() As claves_claseinmueble
        Get
            Return Me.claseInmuebleField
        End Get
        Set(ByVal value As claves_claseinmueble)
            Me.claseInmuebleField = value
        End Set
    End Property

    ''' <summary>
    ''' Any value assigned here is written as is. Code that fills this kind from the optional
    ''' ClaseInmueble and UsoInmueble of another kind must decide what to put here when that kind's
    ''' flag was False.
    ''' </summary>
    Public Property UsoInmueble() As claves_usoinmueble
        Get
            Return Me.usoInmuebleField
        End Get
        Set(ByVal value As claves_usoinmueble)
            Me.usoInmuebleField = value
        End Set
    End Property
End Class

''' <summary>
''' Residential community. ClaseComunidad is always written, using the enum's zero value if unset.
''' The three counts are optional, each gated by its Specified flag.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgocomunidades
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Written first among this class's own elements, ahead of the three counts, and always
    ''' present.
    ''' </summary>
    Private claseComunidadField As claves_comunidad

    ''' <summary>
    ''' A count of zero is written only if NumeroViviendasSpecified is True. Leaving the flag False
    ''' omits the element rather than stating zero.
    ''' </summary>
    Private numeroViviendasField As UInteger

    Private numeroViviendasFieldSpecified As Boolean

    ''' <summary>
    ''' Independent of the other counts. Nothing checks that any count is set or that the counts
    ''' agree with each other.
    ''' </summary>
    Private numeroLocalesField As UInteger

    Private numeroLocalesFieldSpecified As Boolean

    ''' <summary>
    ''' Worked case: with all three flags True and counts 12, 2 and 15, the base elements are
    ''' followed by ClaseComunidad, NumeroViviendas 12, NumeroLocales 2 and NumeroPlazas 15, in that
    ''' order. Clearing NumeroLocalesSpecified removes only the middle count.
    ''' </summary>
    Private numeroPlazasField As UInteger

    Private numeroPlazasFieldSpecified As Boolean

    Public Property ClaseComunidad() As claves_comunidad
        Get
            Return Me.claseComunidadField
        End Get
        Set(ByVal value As claves_comunidad)
            Me.claseComunidadField = value
        End Set
    End Property

    Public Property NumeroViviendas() As UInteger
        Get
            Return Me.numeroViviendasField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroViviendasField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading sets this True when a NumeroViviendas element is present, including one holding 0.
    ''' That read 0 is then written again on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroViviendasSpecified() As Boolean
        Get
            Return Me.numeroViviendasFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroViviendasFieldSpecified = value
        End Set
    End Property

    Public Property NumeroLocales() As UInteger
        Get
            Return Me.numeroLocalesField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroLocalesField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with NumeroLocales. It does not follow changes to the count, so it must be
    ''' set explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroLocalesSpecified() As Boolean
        Get
            Return Me.numeroLocalesFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroLocalesFieldSpecified = value
        End Set
    End Property

    Public Property NumeroPlazas() As UInteger
        Get
            Return Me.numeroPlazasField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroPlazasField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with NumeroPlazas. Same explicit-setting rule as the other two counts.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroPlazasSpecified() As Boolean
        Get
            Return Me.numeroPlazasFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroPlazasFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Shop premises: the base multi-risk elements followed by a single Actividad. There is no
''' ClaseInmueble or UsoInmueble, so those never appear for this kind. With Actividad left Nothing,
''' only whatever base elements are set or flagged are written.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgocomercios
    Inherits tipo_riesgomultirriesgo

    Private actividadField As tipo_actividad

    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set(ByVal value As tipo_actividad)
            Me.actividadField = value
        End Set
    End Property
End Class

''' <summary>
''' Motor risk: vehicle, owner and an optional list of drivers written as Conductor elements.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoautos
    Inherits Object

    ''' <summary>
    ''' First element of a motor risk. Nothing omits it.
    ''' </summary>
    Private vehiculoField As tipo_vehiculo

    Private idAplicacionField As String

    ''' <summary>
    ''' Owner, written between IdAplicacion and Conductores. Nothing omits it.
    ''' </summary>
    Private propietarioField As tipo_persona

    ''' <summary>
    ''' A null array omits the Conductores element. An empty array writes it with no Conductor
    ''' items.
    ''' </summary>
    Private conductoresField() As n_tipo_conductorConductor

    Public Property Vehiculo() As tipo_vehiculo
        Get
            Return Me.vehiculoField
        End Get
        Set(ByVal value As tipo_vehiculo)
            Me.vehiculoField = value
        End Set
    End Property

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(ByVal value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property Propietario() As tipo_persona
        Get
            Return Me.propietarioField
        End Get
        Set(ByVal value As tipo_persona)
            Me.propietarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Drivers keep their array order in the XML. Array position and any NumeroOrden set on each
    ''' driver are separate things, and this class does not reconcile them.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Conductor", IsNullable:=False)>
    Public Property Conductores() As n_tipo_conductorConductor()
        Get
            Return Me.conductoresField
        End Get
        Set(ByVal value As n_tipo_conductorConductor())
            Me.conductoresField = value
        End Set
    End Property
End Class

''' <summary>
''' One driver in a Conductores list, mapped to an inline type of the Conductor element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_conductorConductor
    Inherits Object

    ''' <summary>
    ''' Unsigned order number, written only while NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger

    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Nothing omits the driver's personal data while ClaseConductor and FechaPermiso are still
    ''' written, so a driver entry can carry only those two elements.
    ''' </summary>
    Private datosConductorField As tipo_personafisica

    ''' <summary>
    ''' No Specified flag, so ClaseConductor is always written, with the enum's zero value if unset.
    ''' </summary>
    Private claseConductorField As claves_conductor

    ''' <summary>
    ''' Defaults to Date.MinValue. With DataType date that default is written as day 1 of month 1 of
    ''' year 1, which the receiver sees as a real date rather than a missing one.
    ''' </summary>
    Private fechaPermisoField As Date

    ''' <summary>
    ''' Licence type as free text after FechaPermiso. Nothing omits it.
    ''' </summary>
    Private tipoPermisoField As String

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property DatosConductor() As tipo_personafisica
        Get
            Return Me.datosConductorField
        End Get
        Set(ByVal value As tipo_personafisica)
            Me.datosConductorField = value
        End Set
    End Property

    Public Property ClaseConductor() As claves_conductor
        Get
            Return Me.claseConductorField
        End Get
        Set(ByVal value As claves_conductor)
            Me.claseConductorField = value
        End Set
    End Property

    ''' <summary>
    ''' FechaPermiso has no Specified flag and is always written. If it is unset, Date.MinValue goes
    ''' out. With DataType date only the calendar date is written: any time of day is dropped and
    ''' reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaPermiso() As Date
        Get
            Return Me.fechaPermisoField
        End Get
        Set(ByVal value As Date)
            Me.fechaPermisoField = value
        End Set
    End Property

    Public Property TipoPermiso() As String
        Get
            Return Me.tipoPermisoField
        End Get
        Set(ByVal value As String)
            Me.tipoPermisoField = value
        End Set
    End Property
End Class

''' <summary>
''' Personal accident risk for one natural person.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoaccidentes
    Inherits Object

    ''' <summary>
    ''' The insured person, written first. Nothing omits the Persona element.
    ''' </summary>
    Private personaField As tipo_personafisica

    Private idAplicacionField As String

    ''' <summary>
    ''' Agreement reference as free text after IdAplicacion. Nothing checks its content.
    ''' </summary>
    Private convenioField As String

    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set(ByVal value As tipo_personafisica)
            Me.personaField = value
        End Set
    End Property

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(ByVal value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property Convenio() As String
        Get
            Return Me.convenioField
        End Get
        Set(ByVal value As String)
            Me.convenioField = value
        End Set
    End Property
End Class

''' <summary>
''' Policy that this one replaces, with the bonus carried over as text.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_polizareemplazada
    Inherits Object

    ''' <summary>
    ''' Same type as tipo_poliza.DatosPoliza. Assigning one object to both writes it twice, because
    ''' XmlSerializer keeps no shared references in the XML.
    ''' </summary>
    Private datosPolizaReemplazadaField As tipo_datospoliza

    ''' <summary>
    ''' Kept as text, so a value such as 10 or 10.5 goes out exactly as typed, with no numeric check
    ''' or culture conversion.
    ''' </summary>
    Private bonificacionField As String

    Public Property DatosPolizaReemplazada() As tipo_datospoliza
        Get
            Return Me.datosPolizaReemplazadaField
        End Get
        Set(ByVal value As tipo_datospoliza)
            Me.datosPolizaReemplazadaField = value
        End Set
    End Property

    Public Property Bonificacion() As String
        Get
            Return Me.bonificacionField
        End Get
        Set(ByVal value As String)
            Me.bonificacionField = value
        End Set
    End Property
End Class

''' <summary>
''' Cancellation details. A null DatosAnulacion on tipo_poliza omits this element entirely.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_anulacionpoliza
    Inherits Object

    Private fechaAnulacionField As Date

    Private motivoAnulacionField As claves_anulacionpoliza

    ''' <summary>
    ''' Optional free text. Nothing omits it, while FechaAnulacion and MotivoAnulacion are still
    ''' written.
    ''' </summary>
    Private detalleAnulacionField As String

    ''' <summary>
    ''' Always written when the enclosing object exists. An unset date goes out as Date.MinValue,
    ''' and any time of day is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaAnulacion() As Date
        Get
            Return Me.fechaAnulacionField
        End Get
        Set(ByVal value As Date)
            Me.fechaAnulacionField = value
        End Set
    End Property

    ''' <summary>
    ''' No Specified flag, so MotivoAnulacion is always written, with the enum's zero value if
    ''' unset.
    ''' </summary>
    Public Property MotivoAnulacion() As claves_anulacionpoliza
        Get
            Return Me.motivoAnulacionField
        End Get
        Set(ByVal value As claves_anulacionpoliza)
            Me.motivoAnulacionField = value
        End Set
    End Property

    Public Property DetalleAnulacion() As String
        Get
            Return Me.detalleAnulacionField
        End Get
        Set(ByVal value As String)
            Me.detalleAnulacionField = value
        End Set
    End Property
End Class

''' <summary>
''' The policy record. Reference-type members left null are omitted from the XML. The four enum
''' members SituacionPoliza, ClasePoliza, DuracionPoliza and FraccionPago have no Specified flag
''' and are always written.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_poliza
    Inherits Object

    ''' <summary>
    ''' First element of the policy. Nothing omits it.
    ''' </summary>
    Private datosPolizaField As tipo_datospoliza

    ''' <summary>
    ''' Always written, with the enum's zero value if never set. The same holds for ClasePoliza,
    ''' DuracionPoliza and FraccionPago.
    ''' </summary>
    Private situacionPolizaField As claves_situacionpoliza

    ''' <summary>
    ''' No Specified flag. A value matching no claves_clasepoliza member makes Serialize throw,
    ''' whether or not it was ever set.
    ''' </summary>
    Private clasePolizaField As claves_clasepoliza

    ''' <summary>
    ''' Assigning a fresh tipo_anulacionpoliza with nothing filled in still writes FechaAnulacion
    ''' and MotivoAnulacion from their defaults. Leave this Nothing for a policy that is not
    ''' cancelled.
    ''' </summary>
    Private datosAnulacionField As tipo_anulacionpoliza

    ''' <summary>
    ''' Arrays on this class are stored by reference as given. Null omits the wrapper element, and
    ''' empty writes an empty wrapper.
    ''' </summary>
    Private datosSuspensionesField() As n_tipo_suspensionpolizaSuspension

    ''' <summary>
    ''' Nothing omits the DatosPolizaReemplazada element. A non-null value writes whatever its two
    ''' members hold.
    ''' </summary>
    Private datosPolizaReemplazadaField As tipo_polizareemplazada

    ''' <summary>
    ''' Written as a Suplementos wrapper with one Suplemento element per non-null item, in array
    ''' order.
    ''' </summary>
    Private suplementosField() As n_tipo_suplementopolizaSuplemento

    ''' <summary>
    ''' tipo_fechas has no members, so a non-null value writes an empty Fechas element and Nothing
    ''' writes none.
    ''' </summary>
    Private fechasField As tipo_fechas

    ''' <summary>
    ''' Always written, after Fechas and before DatosRiesgos, with the enum's zero value if never
    ''' set.
    ''' </summary>
    Private duracionPolizaField As claves_duracionpoliza

    ''' <summary>
    ''' Written as a DatosRiesgos wrapper. It stays Nothing after reading XML that lacks the
    ''' wrapper.
    ''' </summary>
    Private datosRiesgosField() As n_tipo_riesgoRiesgo

    ''' <summary>
    ''' tipo_importespoliza has no members, so only presence or absence of DatosImportes shows in
    ''' the XML.
    ''' </summary>
    Private datosImportesField As tipo_importespoliza

    ''' <summary>
    ''' Written as a DatosComisiones wrapper with Comision items, after DatosImportes.
    ''' </summary>
    Private datosComisionesField() As n_tipo_comisionComision

    ''' <summary>
    ''' Always written, between DatosComisiones and GestionCobro.
    ''' </summary>
    Private fraccionPagoField As claves_fraccionpago

    ''' <summary>
    ''' Nothing omits GestionCobro.
    ''' </summary>
    Private gestionCobroField As tipo_gestioncobro

    ''' <summary>
    ''' Tomador and Asegurado are separate references. Assigning the same tipo_persona to both
    ''' writes it twice, and later changes to that object show in both.
    ''' </summary>
    Private tomadorField As tipo_persona

    Private aseguradoField As tipo_persona

    ''' <summary>
    ''' Written as an OrigenesContratacion wrapper with OrigenContratacion items.
    ''' </summary>
    Private origenesContratacionField() As n_tipo_origencontratacionOrigenContratacion

    ''' <summary>
    ''' tipo_regularizacion holds one enum with no flag, so any non-null value writes
    ''' ClaseRegularizacion even if it was never set.
    ''' </summary>
    Private datosRegularizacionField As tipo_regularizacion

    ''' <summary>
    ''' Written as an OtrosDatos wrapper with Dato items.
    ''' </summary>
    Private otrosDatosField() As n_tipo_otrodatoDato

    ''' <summary>
    ''' Last element of the policy. It is written after OtrosDatos.
    ''' </summary>
    Private datosRecibosField() As tipo_datosrecibo

    ''' <summary>
    ''' Elements are written in the order the properties are declared. Reordering them changes the
    ''' XML layout seen by the receiving side.
    ''' </summary>
    Public Property DatosPoliza() As tipo_datospoliza
        Get
            Return Me.datosPolizaField
        End Get
        Set(ByVal value As tipo_datospoliza)
            Me.datosPolizaField = value
        End Set
    End Property

    ''' <summary>
    ''' When reading, an element whose text names no claves_situacionpoliza member makes Deserialize
    ''' throw InvalidOperationException. When it is absent, this keeps the enum's zero value with no
    ''' sign that it was missing.
    ''' </summary>
    Public Property SituacionPoliza() As claves_situacionpoliza
        Get
            Return Me.situacionPolizaField
        End Get
        Set(ByVal value As claves_situacionpoliza)
            Me.situacionPolizaField = value
        End Set
    End Property

    Public Property ClasePoliza() As claves_clasepoliza
        Get
            Return Me.clasePolizaField
        End Get
        Set(ByVal value As claves_clasepoliza)
            Me.clasePolizaField = value
        End Set
    End Property

    Public Property DatosAnulacion() As tipo_anulacionpoliza
        Get
            Return Me.datosAnulacionField
        End Get
        Set(ByVal value As tipo_anulacionpoliza)
            Me.datosAnulacionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("Suspension", IsNullable:=False)>
    Public Property DatosSuspensiones() As n_tipo_suspensionpolizaSuspension()
        Get
            Return Me.datosSuspensionesField
        End Get
        Set(ByVal value As n_tipo_suspensionpolizaSuspension())
            Me.datosSuspensionesField = value
        End Set
    End Property

    Public Property DatosPolizaReemplazada() As tipo_polizareemplazada
        Get
            Return Me.datosPolizaReemplazadaField
        End Get
        Set(ByVal value As tipo_polizareemplazada)
            Me.datosPolizaReemplazadaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("Suplemento", IsNullable:=False)>
    Public Property Suplementos() As n_tipo_suplementopolizaSuplemento()
        Get
            Return Me.suplementosField
        End Get
        Set(ByVal value As n_tipo_suplementopolizaSuplemento())
            Me.suplementosField = value
        End Set
    End Property

    Public Property Fechas() As tipo_fechas
        Get
            Return Me.fechasField
        End Get
        Set(ByVal value As tipo_fechas)
            Me.fechasField = value
        End Set
    End Property

    Public Property DuracionPoliza() As claves_duracionpoliza
        Get
            Return Me.duracionPolizaField
        End Get
        Set(ByVal value As claves_duracionpoliza)
            Me.duracionPolizaField = value
        End Set
    End Property

    ''' <summary>
    ''' Each risk goes out as a Riesgo element, and a null item in the array is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Riesgo", IsNullable:=False)>
    Public Property DatosRiesgos() As n_tipo_riesgoRiesgo()
        Get
            Return Me.datosRiesgosField
        End Get
        Set(ByVal value As n_tipo_riesgoRiesgo())
            Me.datosRiesgosField = value
        End Set
    End Property

    Public Property DatosImportes() As tipo_importespoliza
        Get
            Return Me.datosImportesField
        End Get
        Set(ByVal value As tipo_importespoliza)
            Me.datosImportesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("Comision", IsNullable:=False)>
    Public Property DatosComisiones() As n_tipo_comisionComision()
        Get
            Return Me.datosComisionesField
        End Get
        Set(ByVal value As n_tipo_comisionComision())
            Me.datosComisionesField = value
        End Set
    End Property

    Public Property FraccionPago() As claves_fraccionpago
        Get
            Return Me.fraccionPagoField
        End Get
        Set(ByVal value As claves_fraccionpago)
            Me.fraccionPagoField = value
        End Set
    End Property

    Public Property GestionCobro() As tipo_gestioncobro
        Get
            Return Me.gestionCobroField
        End Get
        Set(ByVal value As tipo_gestioncobro)
            Me.gestionCobroField = value
        End Set
    End Property

    Public Property Tomador() As tipo_persona
        Get
            Return Me.tomadorField
        End Get
        Set(ByVal value As tipo_persona)
            Me.tomadorField = value
        End Set
    End Property

    Public Property Asegurado() As tipo_persona
        Get
            Return Me.aseguradoField
        End Get
        Set(ByVal value As tipo_persona)
            Me.aseguradoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("OrigenContratacion", IsNullable:=False)>
    Public Property OrigenesContratacion() As n_tipo_origencontratacionOrigenContratacion()
        Get
            Return Me.origenesContratacionField
        End Get
        Set(ByVal value As n_tipo_origencontratacionOrigenContratacion())
            Me.origenesContratacionField = value
        End Set
    End Property

    Public Property DatosRegularizacion() As tipo_regularizacion
        Get
            Return Me.datosRegularizacionField
        End Get
        Set(ByVal value As tipo_regularizacion)
            Me.datosRegularizacionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=False)>
    Public Property OtrosDatos() As n_tipo_otrodatoDato()
        Get
            Return Me.otrosDatosField
        End Get
        Set(ByVal value As n_tipo_otrodatoDato())
            Me.otrosDatosField = value
        End Set
    End Property

    ''' <summary>
    ''' Items are written as DatosRecibo elements, named after the item name given here and not
    ''' after the type.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DatosRecibo", IsNullable:=False)>
    Public Property DatosRecibos() As tipo_datosrecibo()
        Get
            Return Me.datosRecibosField
        End Get
        Set(ByVal value As tipo_datosrecibo())
            Me.datosRecibosField = value
        End Set
    End Property
End Class

''' <summary>
''' One suspension period in a DatosSuspensiones list, mapped to an inline type of the Suspension
''' element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_suspensionpolizaSuspension
    Inherits Object

    ''' <summary>
    ''' Unsigned order number, written only while NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger

    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' No Specified flag, so the suspension date is always written, even as Date.MinValue when
    ''' unset. Only its calendar date is kept.
    ''' </summary>
    Private fechaSuspensionField As Date

    ''' <summary>
    ''' Keeps its value even while FechaReactivacionSpecified is False; only the flag decides
    ''' whether it is written. Nothing checks that it is not earlier than FechaSuspension.
    ''' </summary>
    Private fechaReactivacionField As Date

    ''' <summary>
    ''' Reactivation is optional. Leave this False for a suspension that has not ended, and set it
    ''' True together with FechaReactivacion once there is one.
    ''' </summary>
    Private fechaReactivacionFieldSpecified As Boolean

    ''' <summary>
    ''' Reason kept as a claves_reactivacion value. It is written after FechaReactivacion when
    ''' flagged.
    ''' </summary>
    Private motivoField As claves_reactivacion

    ''' <summary>
    ''' Motivo is written only while this is True. Setting the reason alone does not put it in the
    ''' XML.
    ''' </summary>
    Private motivoFieldSpecified As Boolean

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaSuspension() As Date
        Get
            Return Me.fechaSuspensionField
        End Get
        Set(ByVal value As Date)
            Me.fechaSuspensionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property FechaReactivacion() As Date
        Get
            Return Me.fechaReactivacionField
        End Get
        Set(ByVal value As Date)
            Me.fechaReactivacionField = value
        End Set
    End Property

    ''' <summary>
    ''' After a read, False means no FechaReactivacion element was present, so the suspension is
    ''' still open.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaReactivacionSpecified() As Boolean
        Get
            Return Me.fechaReactivacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.fechaReactivacionFieldSpecified = value
        End Set
    End Property

    Public Property Motivo() As claves_reactivacion
        Get
            Return Me.motivoField
        End Get
        Set(ByVal value As claves_reactivacion)
            Me.motivoField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with Motivo. The Motivo and FechaReactivacion flags are independent, so a
    ''' reason can be sent without a reactivation date.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property MotivoSpecified() As Boolean
        Get
            Return Me.motivoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.motivoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One supplement in a Suplementos list, mapped to an inline type of the Suplemento element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_suplementopolizaSuplemento
    Inherits Object

    ''' <summary>
    ''' Unsigned order number, written only while NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger

    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Supplement identifier as free text. Nothing omits it.
    ''' </summary>
    Private idSuplementoField As String

    Private detalleField As String

    ''' <summary>
    ''' Same member-less tipo_fechas as on the policy, so only its presence shows in the Suplemento
    ''' element.
    ''' </summary>
    Private fechasField As tipo_fechas

    ''' <summary>
    ''' Situacion and ClaseSuplemento have no Specified flag and are always written, with the enum's
    ''' zero value if unset.
    ''' </summary>
    Private situacionField As claves_situacionsuplemento

    Private claseSuplementoField As claves_clasesuplemento

    ''' <summary>
    ''' Optional text after ClaseSuplemento. Nothing ties it to the class chosen.
    ''' </summary>
    Private descripcionClaseSuplementoField As String

    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    Public Property IdSuplemento() As String
        Get
            Return Me.idSuplementoField
        End Get
        Set(ByVal value As String)
            Me.idSuplementoField = value
        End Set
    End Property

    Public Property Detalle() As String
        Get
            Return Me.detalleField
        End Get
        Set(ByVal value As String)
            Me.detalleField = value
        End Set
    End Property

    Public Property Fechas() As tipo_fechas
        Get
            Return Me.fechasField
        End Get
        Set(ByVal value As tipo_fechas)
            Me.fechasField = value
        End Set
    End Property

    Public Property Situacion() As claves_situacionsuplemento
        Get
            Return Me.situacionField
        End Get
        Set(ByVal value As claves_situacionsuplemento)
            Me.situacionField = value
        End Set
    End Property

    Public Property ClaseSuplemento() As claves_clasesuplemento
        Get
            Return Me.claseSuplementoField
        End Get
        Set(ByVal value As claves_clasesuplemento)
            Me.claseSuplementoField = value
        End Set
    End Property

    Public Property DescripcionClaseSuplemento() As String
        Get
            Return Me.descripcionClaseSuplementoField
        End Get
        Set(ByVal value As String)
            Me.descripcionClaseSuplementoField = value
        End Set
    End Property
End Class

''' <summary>
''' Policy identification holding one member, Ramo. Ramo is an enum with no Specified flag, so it is
''' written whenever the object is not Nothing. A bare New tipo_datospoliza therefore sends the
''' enum's zero value instead of leaving Ramo out.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_datospoliza
    Inherits Object

    Private ramoField As claves_ramo

    Public Property Ramo() As claves_ramo
        Get
            Return Me.ramoField
        End Get
        Set(ByVal value As claves_ramo)
            Me.ramoField = value
        End Set
    End Property
End Class

''' <summary>
''' Has no members. Writing produces an empty element, and when reading, any child elements are not
''' bound: XmlSerializer skips them and raises its UnknownElement event instead of failing.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_fechas
    Inherits Object
End Class

''' <summary>
''' Member-less, like tipo_fechas: only its presence carries meaning, and incoming child elements
''' are skipped on reading.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_importespoliza
    Inherits Object
End Class

''' <summary>
''' Regularisation details with one always-written enum, ClaseRegularizacion.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_regularizacion
    Inherits Object

    Private claseRegularizacionField As claves_claseregularizacion

    Public Property ClaseRegularizacion() As claves_claseregularizacion
        Get
            Return Me.claseRegularizacionField
        End Get
        Set(ByVal value As claves_claseregularizacion)
            Me.claseRegularizacionField = value
        End Set
    End Property
End Class

''' <summary>
''' Four enum members with no Specified flags. Whenever the vehicle exists, all four are written in
''' the order ClaseVehiculo, CategoriaVehiculo, Combustible, UsoVehiculo, each with its enum's zero
''' value if unset.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_vehiculo
    Inherits Object

    Private claseVehiculoField As claves_clasevehiculo

    Private categoriaVehiculoField As claves_categoriavehiculo

    Private combustibleField As claves_combustible

    Private usoVehiculoField As claves_usovehiculo

    Public Property ClaseVehiculo() As claves_clasevehiculo
        Get
            Return Me.claseVehiculoField
        End Get
        Set(ByVal value As claves_clasevehiculo)
            Me.claseVehiculoField = value
        End Set
    End Property

    Public Property CategoriaVehiculo() As claves_categoriavehiculo
        Get
            Return Me.categoriaVehiculoField
        End Get
        Set(ByVal value As claves_categoriavehiculo)
            Me.categoriaVehiculoField = value
        End Set
    End Property

    Public Property Combustible() As claves_combustible
        Get
            Return Me.combustibleField
        End Get
        Set(ByVal value As claves_combustible)
            Me.combustibleField = value
        End Set
    End Property

    Public Property UsoVehiculo() As claves_usovehiculo
        Get
            Return Me.usoVehiculoField
        End Get
        Set(ByVal value As claves_usovehiculo)
            Me.usoVehiculoField = value
        End Set
    End Property
End Class

''' <summary>
''' Member-less trip type used by the travel risk's Viaje. A non-null value writes an empty element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_viaje
    Inherits Object
End Class

''' <summary>
''' Life risk holding only ClaseSeguro, which has no flag and so is always written.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgovida
    Inherits Object

    Private claseSeguroField As claves_claseseguro

    Public Property ClaseSeguro() As claves_claseseguro
        Get
            Return Me.claseSeguroField
        End Get
        Set(ByVal value As claves_claseseguro)
            Me.claseSeguroField = value
        End Set
    End Property
End Class

''' <summary>
''' Transport risk holding only MedioTransporte, always written with the enum's zero value if unset.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgotransportes
    Inherits Object

    Private medioTransporteField As claves_mediotransporte

    Public Property MedioTransporte() As claves_mediotransporte
        Get
            Return Me.medioTransporteField
        End Get
        Set(ByVal value As claves_mediotransporte)
            Me.medioTransporteField = value
        End Set
    End Property
End Class

''' <summary>
''' Construction risk holding only ClaseObra, always written.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoconstruccion
    Inherits Object

    Private claseObraField As claves_obra

    Public Property ClaseObra() As claves_obra
        Get
            Return Me.claseObraField
        End Get
        Set(ByVal value As claves_obra)
            Me.claseObraField = value
        End Set
    End Property
End Class

''' <summary>
''' Health risk with no members. Any non-null instance is written as an empty element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgosalud
    Inherits Object
End Class

''' <summary>
''' No members, so only presence shows in the XML.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoperdidasdiversas
    Inherits Object
End Class

''' <summary>
''' No members. Child elements read from XML are skipped, not stored.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoincendios
    Inherits Object
End Class

''' <summary>
''' No members. A non-null instance writes an empty element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgodefensajuridica
    Inherits Object
End Class

''' <summary>
''' No members, so it carries presence only.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgodecesos
    Inherits Object
End Class

''' <summary>
''' No members. Reading binds nothing from the element's content.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgocredito
    Inherits Object
End Class

''' <summary>
''' No members. A non-null instance writes an empty element.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgocaucion
    Inherits Object
End Class

''' <summary>
''' No members, so only its presence reaches the XML.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoRC
    Inherits Object
End Class

''' <summary>
''' No members. Child elements read from XML are skipped, not stored.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_otrosriesgos
    Inherits Object
End Class

''' <summary>
''' No members. A non-null instance is written as an empty element and read back as a new empty
''' object.
''' </summary>
<System.SerializableAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_otrosdanos
    Inherits Object
End Class
