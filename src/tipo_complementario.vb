' Plain data classes that XmlSerializer turns into XML elements and reads back, all in the one
' namespace named in each XmlTypeAttribute. They nest by reference. tipo_gestioncobro holds a
' tipo_formapago, whose Item is a tipo_cuentacorriente or a tipo_tarjeta. Both of those hold a
' tipo_persona, whose Item is a tipo_personafisica or a tipo_personajuridica, each with a
' tipo_domicilio and a tipo_actividad. tipo_recibo reaches amounts and movements through
' tipo_datosrecibo, and tipo_siniestro groups claim data held in arrays. No state is shared and no
' call order is needed, except that each optional value type is written only when its matching
' Specified flag is set to True.
Imports System.Xml.Serialization

''' <summary>
''' Pairs an enum key with an optional payment-form child. XmlSerializer writes the elements in
''' declaration order, ClaseGestion then DatosFormaPago, so reordering these properties changes the
''' XML sequence. When DatosFormaPago is Nothing its element is left out. The class has no
''' constructor, so the implicit parameterless one that XmlSerializer needs stays available.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_gestioncobro
    
    ''' <summary>
    ''' Enum field with no Specified companion, so it is always serialized. A fresh instance writes
    ''' the enum's default (zero) value rather than omitting the element.
    ''' </summary>
    Private claseGestionField As claves_clasegestion
    
    Private datosFormaPagoField As tipo_formapago
    
    Public Property ClaseGestion() As claves_clasegestion
        Get
            Return Me.claseGestionField
        End Get
        Set
            Me.claseGestionField = Value
        End Set
    End Property
    
    Public Property DatosFormaPago() As tipo_formapago
        Get
            Return Me.datosFormaPagoField
        End Get
        Set
            Me.datosFormaPagoField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds an optional enum and a one-of-two child in Item. Which XML element appears for Item
''' depends only on the runtime type of the object stored there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_formapago
    
    Private claseFormaPagoField As claves_formapago
    
    ''' <summary>
    ''' Backing flag for ClaseFormaPagoSpecified. It starts False, so a new instance omits
    ''' ClaseFormaPago until a caller sets this to True.
    ''' </summary>
    Private claseFormaPagoFieldSpecified As Boolean
    
    Private itemField As Object
    
    Public Property ClaseFormaPago() As claves_formapago
        Get
            Return Me.claseFormaPagoField
        End Get
        Set
            Me.claseFormaPagoField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer looks for a
    ''' Boolean named after a member plus "Specified" and writes ClaseFormaPago only when the flag
    ''' is True. When reading, it sets the flag to True if the element was present. Setting
    ''' ClaseFormaPago alone is therefore not enough to emit it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseFormaPagoSpecified() As Boolean
        Get
            Return Me.claseFormaPagoFieldSpecified
        End Get
        Set
            Me.claseFormaPagoFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Choice mapping. An instance of tipo_cuentacorriente is written as DatosCuentaCorriente, and
    ''' a tipo_tarjeta as Tarjeta. On reading, the element name picks the type to create. Nothing
    ''' writes neither element. Any other runtime type makes XmlSerializer throw
    ''' InvalidOperationException during serialization, so callers must test the type with TypeOf
    ''' before casting Item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DatosCuentaCorriente", GetType(tipo_cuentacorriente)),  _
     System.Xml.Serialization.XmlElementAttribute("Tarjeta", GetType(tipo_tarjeta))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
End Class

''' <summary>
''' Account data held entirely as strings, so leading zeros survive and no format, length or
''' check-digit rule is applied by the setters. Each string is written as an element only when it is
''' not Nothing. The split parts (Entidad, Oficina, DC, Cuenta) and IBAN/BIC can all be filled at
''' once, because nothing here makes them exclusive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_cuentacorriente
    
    Private entidadField As String
    
    Private oficinaField As String
    
    Private dcField As String
    
    Private cuentaField As String
    
    Private iBANField As String
    
    Private bICField As String
    
    ''' <summary>
    ''' Reference to the holder. A Nothing value omits the Titular element, and a non-Nothing one is
    ''' serialized through tipo_persona's own Item choice.
    ''' </summary>
    Private titularField As tipo_persona
    
    Public Property Entidad() As String
        Get
            Return Me.entidadField
        End Get
        Set
            Me.entidadField = Value
        End Set
    End Property
    
    Public Property Oficina() As String
        Get
            Return Me.oficinaField
        End Get
        Set
            Me.oficinaField = Value
        End Set
    End Property
    
    Public Property DC() As String
        Get
            Return Me.dcField
        End Get
        Set
            Me.dcField = Value
        End Set
    End Property
    
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = Value
        End Set
    End Property
    
    Public Property IBAN() As String
        Get
            Return Me.iBANField
        End Get
        Set
            Me.iBANField = Value
        End Set
    End Property
    
    Public Property BIC() As String
        Get
            Return Me.bICField
        End Get
        Set
            Me.bICField = Value
        End Set
    End Property
    
    Public Property Titular() As tipo_persona
        Get
            Return Me.titularField
        End Get
        Set
            Me.titularField = Value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper whose only content is a one-of-two choice, used as the holder of both account and card
''' data. An empty tipo_persona with Item left as Nothing still serializes, as an element with no
''' children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_persona
    
    Private itemField As Object
    
    ''' <summary>
    ''' A tipo_personafisica is written as PersonaFisica and a tipo_personajuridica as
    ''' PersonaJuridica, and reading reverses this by element name. Storing any other type fails at
    ''' serialization time with InvalidOperationException, so keep assignments to these two classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonaFisica", GetType(tipo_personafisica)),  _
     System.Xml.Serialization.XmlElementAttribute("PersonaJuridica", GetType(tipo_personajuridica))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
End Class

''' <summary>
''' Natural-person record. Strings, the address and the activity are omitted when Nothing.
''' TipoIdentificacion and Sexo are enums without Specified flags, so they are always written.
''' FechaNacimiento and EstadoCivil have flags and are written only when those flags are True.
''' Elements follow this declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_personafisica
    
    Private tipoIdentificacionField As claves_tipoidentificacion
    
    Private idPersonaField As String
    
    Private idClienteField As String
    
    Private nombreField As String
    
    Private apellido1Field As String
    
    Private apellido2Field As String
    
    Private sexoField As claves_sexo
    
    Private domicilioField As tipo_domicilio
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing. An unset field holds Date.MinValue, which would
    ''' be emitted if FechaNacimientoSpecified were True, so callers should set both together.
    ''' </summary>
    Private fechaNacimientoField As Date
    
    Private fechaNacimientoFieldSpecified As Boolean
    
    Private idiomaField As String
    
    Private profesionField As tipo_actividad
    
    Private estadoCivilField As claves_estadocivil
    
    Private estadoCivilFieldSpecified As Boolean
    
    Public Property TipoIdentificacion() As claves_tipoidentificacion
        Get
            Return Me.tipoIdentificacionField
        End Get
        Set
            Me.tipoIdentificacionField = Value
        End Set
    End Property
    
    Public Property IdPersona() As String
        Get
            Return Me.idPersonaField
        End Get
        Set
            Me.idPersonaField = Value
        End Set
    End Property
    
    Public Property IdCliente() As String
        Get
            Return Me.idClienteField
        End Get
        Set
            Me.idClienteField = Value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = Value
        End Set
    End Property
    
    Public Property Apellido1() As String
        Get
            Return Me.apellido1Field
        End Get
        Set
            Me.apellido1Field = Value
        End Set
    End Property
    
    Public Property Apellido2() As String
        Get
            Return Me.apellido2Field
        End Get
        Set
            Me.apellido2Field = Value
        End Set
    End Property
    
    Public Property Sexo() As claves_sexo
        Get
            Return Me.sexoField
        End Get
        Set
            Me.sexoField = Value
        End Set
    End Property
    
    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set
            Me.domicilioField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes XmlSerializer write only the calendar date part (year-month-day). Any
    ''' time of day stored in the Date is dropped on output, and values read back have a midnight
    ''' time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property FechaNacimiento() As Date
        Get
            Return Me.fechaNacimientoField
        End Get
        Set
            Me.fechaNacimientoField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether FechaNacimiento is written at all. XmlSerializer sets it to True on reading
    ''' when a FechaNacimiento element exists, so after deserialization it tells a missing date
    ''' apart from Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaNacimientoSpecified() As Boolean
        Get
            Return Me.fechaNacimientoFieldSpecified
        End Get
        Set
            Me.fechaNacimientoFieldSpecified = Value
        End Set
    End Property
    
    Public Property Idioma() As String
        Get
            Return Me.idiomaField
        End Get
        Set
            Me.idiomaField = Value
        End Set
    End Property
    
    Public Property Profesion() As tipo_actividad
        Get
            Return Me.profesionField
        End Get
        Set
            Me.profesionField = Value
        End Set
    End Property
    
    Public Property EstadoCivil() As claves_estadocivil
        Get
            Return Me.estadoCivilField
        End Get
        Set
            Me.estadoCivilField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Specified rule for the EstadoCivil enum. While False, the element is left out even if
    ''' EstadoCivil holds a non-default value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EstadoCivilSpecified() As Boolean
        Get
            Return Me.estadoCivilFieldSpecified
        End Get
        Set
            Me.estadoCivilFieldSpecified = Value
        End Set
    End Property
End Class

''' <summary>
''' Address record. Every member is a string except Provincia, so string members disappear from the
''' XML when Nothing. Provincia is always written because it is a value type with no Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_domicilio
    
    Private nombreViaField As String
    
    Private codigoPostalField As String
    
    Private poblacionField As String
    
    ''' <summary>
    ''' UInteger, so it ranges from 0 to 4294967295 and cannot be negative. An address built without
    ''' setting it serializes with Provincia 0, and a negative or non-numeric value in incoming XML
    ''' makes deserialization fail.
    ''' </summary>
    Private provinciaField As UInteger
    
    Private claseViaField As String
    
    Private otrosDatosViaField As String
    
    Private paisField As String
    
    Public Property NombreVia() As String
        Get
            Return Me.nombreViaField
        End Get
        Set
            Me.nombreViaField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "token" maps this String to the schema token type. The property stays a String, so
    ''' a value such as "01234" keeps its leading zero, which a numeric type would lose. The setter
    ''' applies no check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property CodigoPostal() As String
        Get
            Return Me.codigoPostalField
        End Get
        Set
            Me.codigoPostalField = Value
        End Set
    End Property
    
    Public Property Poblacion() As String
        Get
            Return Me.poblacionField
        End Get
        Set
            Me.poblacionField = Value
        End Set
    End Property
    
    Public Property Provincia() As UInteger
        Get
            Return Me.provinciaField
        End Get
        Set
            Me.provinciaField = Value
        End Set
    End Property
    
    Public Property ClaseVia() As String
        Get
            Return Me.claseViaField
        End Get
        Set
            Me.claseViaField = Value
        End Set
    End Property
    
    Public Property OtrosDatosVia() As String
        Get
            Return Me.otrosDatosViaField
        End Get
        Set
            Me.otrosDatosViaField = Value
        End Set
    End Property
    
    Public Property Pais() As String
        Get
            Return Me.paisField
        End Get
        Set
            Me.paisField = Value
        End Set
    End Property
End Class

''' <summary>
''' Pair of strings used both as a person's profession and as an entity's activity. Either string is
''' omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_actividad
    
    Private idActividadField As String
    
    Private descripcionActividadField As String
    
    Public Property IdActividad() As String
        Get
            Return Me.idActividadField
        End Get
        Set
            Me.idActividadField = Value
        End Set
    End Property
    
    Public Property DescripcionActividad() As String
        Get
            Return Me.descripcionActividadField
        End Get
        Set
            Me.descripcionActividadField = Value
        End Set
    End Property
End Class

''' <summary>
''' Legal-entity counterpart of tipo_personafisica. It shares the tipo_domicilio and tipo_actividad
''' types but has no date or Specified-controlled members, so its only value type is the
''' TipoIdentificacion enum, which is always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_personajuridica
    
    Private tipoIdentificacionField As claves_tipoidentificacion
    
    Private idPersonaField As String
    
    Private razonSocialField As String
    
    Private idClienteField As String
    
    Private domicilioField As tipo_domicilio
    
    Private idiomaField As String
    
    Private actividadField As tipo_actividad
    
    Public Property TipoIdentificacion() As claves_tipoidentificacion
        Get
            Return Me.tipoIdentificacionField
        End Get
        Set
            Me.tipoIdentificacionField = Value
        End Set
    End Property
    
    Public Property IdPersona() As String
        Get
            Return Me.idPersonaField
        End Get
        Set
            Me.idPersonaField = Value
        End Set
    End Property
    
    Public Property RazonSocial() As String
        Get
            Return Me.razonSocialField
        End Get
        Set
            Me.razonSocialField = Value
        End Set
    End Property
    
    Public Property IdCliente() As String
        Get
            Return Me.idClienteField
        End Get
        Set
            Me.idClienteField = Value
        End Set
    End Property
    
    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set
            Me.domicilioField = Value
        End Set
    End Property
    
    Public Property Idioma() As String
        Get
            Return Me.idiomaField
        End Get
        Set
            Me.idiomaField = Value
        End Set
    End Property
    
    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set
            Me.actividadField = Value
        End Set
    End Property
End Class

''' <summary>
''' Card data. NumeroTarjeta is a token string kept exactly as given. Caducidad is optional through
''' CaducidadSpecified, and Titular reuses tipo_persona for the holder.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_tarjeta
    
    Private numeroTarjetaField As String
    
    Private caducidadField As Date
    
    Private caducidadFieldSpecified As Boolean
    
    Private titularField As tipo_persona
    
    ''' <summary>
    ''' Held as a String, so leading zeros and any separators the caller includes are kept. No
    ''' length or digit check runs here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property NumeroTarjeta() As String
        Get
            Return Me.numeroTarjetaField
        End Get
        Set
            Me.numeroTarjetaField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written with the "date" data type, so only year-month-day leaves the object and the time
    ''' part is lost. It appears in the XML only while CaducidadSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property Caducidad() As Date
        Get
            Return Me.caducidadField
        End Get
        Set
            Me.caducidadField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside Caducidad. Otherwise the expiry element is silently omitted,
    ''' because an unset Date would otherwise look like Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CaducidadSpecified() As Boolean
        Get
            Return Me.caducidadFieldSpecified
        End Get
        Set
            Me.caducidadFieldSpecified = Value
        End Set
    End Property
    
    Public Property Titular() As tipo_persona
        Get
            Return Me.titularField
        End Get
        Set
            Me.titularField = Value
        End Set
    End Property
End Class

''' <summary>
''' Groups two amount blocks, Importes and ImportesDEC. Either block is omitted when Nothing, and
''' they are written in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importesrecibo
    
    Private importesField As tipo_importes
    
    Private importesDECField As tipo_importesdec
    
    Public Property Importes() As tipo_importes
        Get
            Return Me.importesField
        End Get
        Set
            Me.importesField = Value
        End Set
    End Property
    
    Public Property ImportesDEC() As tipo_importesdec
        Get
            Return Me.importesDECField
        End Get
        Set
            Me.importesDECField = Value
        End Set
    End Property
End Class

''' <summary>
''' Amounts for one receipt. PrimaTotal is always written, while PrimaNeta depends on
''' PrimaNetaSpecified. DatosMoneda is omitted when Nothing, and the two arrays become wrapper
''' elements named after their properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importes
    
    ''' <summary>
    ''' Decimal without a Specified flag, so an unset total serializes as 0 rather than being
    ''' absent. Callers cannot express "no total" with this member.
    ''' </summary>
    Private primaTotalField As Decimal
    
    Private primaNetaField As Decimal
    
    ''' <summary>
    ''' Starts False. For example, setting PrimaNeta to 100.50 but leaving this False produces XML
    ''' with no PrimaNeta element at all.
    ''' </summary>
    Private primaNetaFieldSpecified As Boolean
    
    Private datosMonedaField As tipo_moneda
    
    Private datosCargosField() As n_tipo_cargoCargo
    
    Private otrosImportesField() As n_tipo_otroimporteImporte
    
    Public Property PrimaTotal() As Decimal
        Get
            Return Me.primaTotalField
        End Get
        Set
            Me.primaTotalField = Value
        End Set
    End Property
    
    Public Property PrimaNeta() As Decimal
        Get
            Return Me.primaNetaField
        End Get
        Set
            Me.primaNetaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimaNetaSpecified() As Boolean
        Get
            Return Me.primaNetaFieldSpecified
        End Get
        Set
            Me.primaNetaFieldSpecified = Value
        End Set
    End Property
    
    Public Property DatosMoneda() As tipo_moneda
        Get
            Return Me.datosMonedaField
        End Get
        Set
            Me.datosMonedaField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a DatosCargos wrapper element holding one Cargo element per array entry.
    ''' IsNullable False means Nothing entries are not written as nil elements, and a Nothing array
    ''' leaves the wrapper out.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Cargo", IsNullable:=false)>  _
    Public Property DatosCargos() As n_tipo_cargoCargo()
        Get
            Return Me.datosCargosField
        End Get
        Set
            Me.datosCargosField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same array rule. Entries go out as Importe children of an OtrosImportes wrapper, in array
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Importe", IsNullable:=false)>  _
    Public Property OtrosImportes() As n_tipo_otroimporteImporte()
        Get
            Return Me.otrosImportesField
        End Get
        Set
            Me.otrosImportesField = Value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType True marks this as the inline type of each Importe item rather than a named schema
''' type. It is only reached through tipo_importes.OtrosImportes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_otroimporteImporte
    
    ''' <summary>
    ''' Optional position number controlled by NumeroOrdenSpecified. As a UInteger it cannot be
    ''' negative, and 0 is written only when the flag is True.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private claseOtroImporteField As claves_otroimporte
    
    ''' <summary>
    ''' Decimal with no Specified flag, so every item carries an Importe element. It is 0 when
    ''' unset.
    ''' </summary>
    Private importeField As Decimal
    
    Private descripcionOtroImporteField As String
    
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = Value
        End Set
    End Property
    
    Public Property ClaseOtroImporte() As claves_otroimporte
        Get
            Return Me.claseOtroImporteField
        End Get
        Set
            Me.claseOtroImporteField = Value
        End Set
    End Property
    
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = Value
        End Set
    End Property
    
    Public Property DescripcionOtroImporte() As String
        Get
            Return Me.descripcionOtroImporteField
        End Get
        Set
            Me.descripcionOtroImporteField = Value
        End Set
    End Property
End Class

''' <summary>
''' Four Decimal amounts, none with a Specified flag, so all four are always serialized. Any left
''' unset are written as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importesdec
    
    Private primaTotalAnualizadaField As Decimal
    
    Private primaNetaAnualizadaField As Decimal
    
    Private comisionAnualizadaField As Decimal
    
    Private capitalAseguradoAgregadoField As Decimal
    
    Public Property PrimaTotalAnualizada() As Decimal
        Get
            Return Me.primaTotalAnualizadaField
        End Get
        Set
            Me.primaTotalAnualizadaField = Value
        End Set
    End Property
    
    Public Property PrimaNetaAnualizada() As Decimal
        Get
            Return Me.primaNetaAnualizadaField
        End Get
        Set
            Me.primaNetaAnualizadaField = Value
        End Set
    End Property
    
    Public Property ComisionAnualizada() As Decimal
        Get
            Return Me.comisionAnualizadaField
        End Get
        Set
            Me.comisionAnualizadaField = Value
        End Set
    End Property
    
    Public Property CapitalAseguradoAgregado() As Decimal
        Get
            Return Me.capitalAseguradoAgregadoField
        End Get
        Set
            Me.capitalAseguradoAgregadoField = Value
        End Set
    End Property
End Class

''' <summary>
''' Anonymous item type with three optional values, NumeroOrden, ComisionBruta and ComisionLiquida,
''' each guarded by its own Specified flag. ClaseComision is an enum and is always written. For
''' example, setting ComisionBruta to 12.5 and ComisionBrutaSpecified to True, with no other flags
''' set, yields only ClaseComision and ComisionBruta elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_comisionComision
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private claseComisionField As claves_clasecomision
    
    Private comisionBrutaField As Decimal
    
    Private comisionBrutaFieldSpecified As Boolean
    
    Private comisionLiquidaField As Decimal
    
    Private comisionLiquidaFieldSpecified As Boolean
    
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = Value
        End Set
    End Property
    
    Public Property ClaseComision() As claves_clasecomision
        Get
            Return Me.claseComisionField
        End Get
        Set
            Me.claseComisionField = Value
        End Set
    End Property
    
    Public Property ComisionBruta() As Decimal
        Get
            Return Me.comisionBrutaField
        End Get
        Set
            Me.comisionBrutaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ComisionBrutaSpecified() As Boolean
        Get
            Return Me.comisionBrutaFieldSpecified
        End Get
        Set
            Me.comisionBrutaFieldSpecified = Value
        End Set
    End Property
    
    Public Property ComisionLiquida() As Decimal
        Get
            Return Me.comisionLiquidaField
        End Get
        Set
            Me.comisionLiquidaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ComisionLiquidaSpecified() As Boolean
        Get
            Return Me.comisionLiquidaFieldSpecified
        End Get
        Set
            Me.comisionLiquidaFieldSpecified = Value
        End Set
    End Property
End Class

''' <summary>
''' One entry of tipo_datosrecibo.MovimientosRecibo, written as a Movimiento element. Only
''' NumeroOrden is optional. ClaseMovimiento and FechaMovimiento are always written, and Anulacion
''' is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_movimientoreciboMovimiento
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private claseMovimientoField As claves_clasemovimientorecibo
    
    Private fechaMovimientoField As Date
    
    Private anulacionField As tipo_anulacionrecibo
    
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = Value
        End Set
    End Property
    
    Public Property ClaseMovimiento() As claves_clasemovimientorecibo
        Get
            Return Me.claseMovimientoField
        End Get
        Set
            Me.claseMovimientoField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' No Specified flag accompanies this Date, so an unset movement still writes Date.MinValue's
    ''' date. The "date" data type drops the time of day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property FechaMovimiento() As Date
        Get
            Return Me.fechaMovimientoField
        End Get
        Set
            Me.fechaMovimientoField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional nested cancellation details. Leaving it as Nothing removes the whole Anulacion
    ''' element.
    ''' </summary>
    Public Property Anulacion() As tipo_anulacionrecibo
        Get
            Return Me.anulacionField
        End Get
        Set
            Me.anulacionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Cancellation details. MotivoAnulacion is optional through its flag, and the two strings are
''' omitted when Nothing. An instance with nothing set serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_anulacionrecibo
    
    Private motivoAnulacionField As claves_anulacionrecibo
    
    Private motivoAnulacionFieldSpecified As Boolean
    
    Private descripcionMotivoField As String
    
    Private referenciaAnulacionField As String
    
    Public Property MotivoAnulacion() As claves_anulacionrecibo
        Get
            Return Me.motivoAnulacionField
        End Get
        Set
            Me.motivoAnulacionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MotivoAnulacionSpecified() As Boolean
        Get
            Return Me.motivoAnulacionFieldSpecified
        End Get
        Set
            Me.motivoAnulacionFieldSpecified = Value
        End Set
    End Property
    
    Public Property DescripcionMotivo() As String
        Get
            Return Me.descripcionMotivoField
        End Get
        Set
            Me.descripcionMotivoField = Value
        End Set
    End Property
    
    Public Property ReferenciaAnulacion() As String
        Get
            Return Me.referenciaAnulacionField
        End Get
        Set
            Me.referenciaAnulacionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Anonymous item type for generic key/value-style entries, written as Dato elements inside
''' tipo_datossiniestro.OtrosDatos. All members except NumeroOrden are strings with no checks, so
''' any combination of them may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_otrodatoDato
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private idDatoField As String
    
    Private descripcionDatoField As String
    
    Private idSubdatoField As String
    
    Private valorSubdatoField As String
    
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = Value
        End Set
    End Property
    
    Public Property IdDato() As String
        Get
            Return Me.idDatoField
        End Get
        Set
            Me.idDatoField = Value
        End Set
    End Property
    
    Public Property DescripcionDato() As String
        Get
            Return Me.descripcionDatoField
        End Get
        Set
            Me.descripcionDatoField = Value
        End Set
    End Property
    
    Public Property IdSubdato() As String
        Get
            Return Me.idSubdatoField
        End Get
        Set
            Me.idSubdatoField = Value
        End Set
    End Property
    
    Public Property ValorSubdato() As String
        Get
            Return Me.valorSubdatoField
        End Get
        Set
            Me.valorSubdatoField = Value
        End Set
    End Property
End Class

''' <summary>
''' NumeroOrden-free record whose FechaError and MotivoDevolucion are always written, FechaError as
''' a date with no time. ImporteDevolucion appears only when ImporteDevolucionSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_errordevolucion
    
    Private fechaErrorField As Date
    
    Private motivoDevolucionField As claves_devolucion
    
    Private importeDevolucionField As Decimal
    
    Private importeDevolucionFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property FechaError() As Date
        Get
            Return Me.fechaErrorField
        End Get
        Set
            Me.fechaErrorField = Value
        End Set
    End Property
    
    Public Property MotivoDevolucion() As claves_devolucion
        Get
            Return Me.motivoDevolucionField
        End Get
        Set
            Me.motivoDevolucionField = Value
        End Set
    End Property
    
    Public Property ImporteDevolucion() As Decimal
        Get
            Return Me.importeDevolucionField
        End Get
        Set
            Me.importeDevolucionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteDevolucionSpecified() As Boolean
        Get
            Return Me.importeDevolucionFieldSpecified
        End Get
        Set
            Me.importeDevolucionFieldSpecified = Value
        End Set
    End Property
End Class

''' <summary>
''' Top-level grouping of three child records, written in the order DatosPoliza, DatosSiniestro,
''' ErrorDevolucion. Each is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_siniestro
    
    Private datosPolizaField As tipo_datospoliza
    
    Private datosSiniestroField As tipo_datossiniestro
    
    Private errorDevolucionField As tipo_errordevolucion
    
    Public Property DatosPoliza() As tipo_datospoliza
        Get
            Return Me.datosPolizaField
        End Get
        Set
            Me.datosPolizaField = Value
        End Set
    End Property
    
    Public Property DatosSiniestro() As tipo_datossiniestro
        Get
            Return Me.datosSiniestroField
        End Get
        Set
            Me.datosSiniestroField = Value
        End Set
    End Property
    
    Public Property ErrorDevolucion() As tipo_errordevolucion
        Get
            Return Me.errorDevolucionField
        End Get
        Set
            Me.errorDevolucionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Claim details. Both dates and the PosicionSiniestro enum lack Specified flags and are always
''' written. The two optional amounts depend on their flags. Each array property becomes a wrapper
''' element with named item children, and the element order follows the declaration order below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_datossiniestro
    
    Private idSiniestroEntidadField As String
    
    Private idSiniestroMediadorField As String
    
    Private fechaDeclaracionField As Date
    
    Private fechaOcurrenciaField As Date
    
    Private posicionSiniestroField As claves_posicionsiniestro
    
    Private situacionesSiniestroField() As n_tipo_situacionsiniestroSituacion
    
    Private descripcionSiniestroField As String
    
    Private accionesSiniestroField() As n_tipo_accionsiniestroAccion
    
    Private conveniosField() As n_tipo_convenioConvenio
    
    Private danosSiniestroField() As n_tipo_danosiniestroDanoSiniestro
    
    Private datosMonedaField As tipo_moneda
    
    ''' <summary>
    ''' Optional amount. ImporteIndemnizacionSpecified must be True for it to be written. The same
    ''' rule applies independently to ImporteReserva.
    ''' </summary>
    Private importeIndemnizacionField As Decimal
    
    Private importeIndemnizacionFieldSpecified As Boolean
    
    Private importeReservaField As Decimal
    
    Private importeReservaFieldSpecified As Boolean
    
    Private descripcionReservaField As String
    
    Private pagosSiniestroField() As n_tipo_pagosiniestroPagoSiniestro
    
    Private figurasSiniestroField() As n_tipo_figuraFigura
    
    Private otrosDatosField() As n_tipo_otrodatoDato
    
    Public Property IdSiniestroEntidad() As String
        Get
            Return Me.idSiniestroEntidadField
        End Get
        Set
            Me.idSiniestroEntidadField = Value
        End Set
    End Property
    
    Public Property IdSiniestroMediador() As String
        Get
            Return Me.idSiniestroMediadorField
        End Get
        Set
            Me.idSiniestroMediadorField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property FechaDeclaracion() As Date
        Get
            Return Me.fechaDeclaracionField
        End Get
        Set
            Me.fechaDeclaracionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property FechaOcurrencia() As Date
        Get
            Return Me.fechaOcurrenciaField
        End Get
        Set
            Me.fechaOcurrenciaField = Value
        End Set
    End Property
    
    Public Property PosicionSiniestro() As claves_posicionsiniestro
        Get
            Return Me.posicionSiniestroField
        End Get
        Set
            Me.posicionSiniestroField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper SituacionesSiniestro with one Situacion child per entry, written in array order.
    ''' Nothing entries are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Situacion", IsNullable:=false)>  _
    Public Property SituacionesSiniestro() As n_tipo_situacionsiniestroSituacion()
        Get
            Return Me.situacionesSiniestroField
        End Get
        Set
            Me.situacionesSiniestroField = Value
        End Set
    End Property
    
    Public Property DescripcionSiniestro() As String
        Get
            Return Me.descripcionSiniestroField
        End Get
        Set
            Me.descripcionSiniestroField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Accion", IsNullable:=false)>  _
    Public Property AccionesSiniestro() As n_tipo_accionsiniestroAccion()
        Get
            Return Me.accionesSiniestroField
        End Get
        Set
            Me.accionesSiniestroField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry is written as a Convenio element inside a Convenios wrapper. A Nothing array
    ''' omits the wrapper entirely, while an empty array still produces the wrapper with no
    ''' children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Convenio", IsNullable:=false)>  _
    Public Property Convenios() As n_tipo_convenioConvenio()
        Get
            Return Me.conveniosField
        End Get
        Set
            Me.conveniosField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("DanoSiniestro", IsNullable:=false)>  _
    Public Property DanosSiniestro() As n_tipo_danosiniestroDanoSiniestro()
        Get
            Return Me.danosSiniestroField
        End Get
        Set
            Me.danosSiniestroField = Value
        End Set
    End Property
    
    Public Property DatosMoneda() As tipo_moneda
        Get
            Return Me.datosMonedaField
        End Get
        Set
            Me.datosMonedaField = Value
        End Set
    End Property
    
    Public Property ImporteIndemnizacion() As Decimal
        Get
            Return Me.importeIndemnizacionField
        End Get
        Set
            Me.importeIndemnizacionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteIndemnizacionSpecified() As Boolean
        Get
            Return Me.importeIndemnizacionFieldSpecified
        End Get
        Set
            Me.importeIndemnizacionFieldSpecified = Value
        End Set
    End Property
    
    Public Property ImporteReserva() As Decimal
        Get
            Return Me.importeReservaField
        End Get
        Set
            Me.importeReservaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteReservaSpecified() As Boolean
        Get
            Return Me.importeReservaFieldSpecified
        End Get
        Set
            Me.importeReservaFieldSpecified = Value
        End Set
    End Property
    
    Public Property DescripcionReserva() As String
        Get
            Return Me.descripcionReservaField
        End Get
        Set
            Me.descripcionReservaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("PagoSiniestro", IsNullable:=false)>  _
    Public Property PagosSiniestro() As n_tipo_pagosiniestroPagoSiniestro()
        Get
            Return Me.pagosSiniestroField
        End Get
        Set
            Me.pagosSiniestroField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Figura", IsNullable:=false)>  _
    Public Property FigurasSiniestro() As n_tipo_figuraFigura()
        Get
            Return Me.figurasSiniestroField
        End Get
        Set
            Me.figurasSiniestroField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Reuses n_tipo_otrodatoDato, so each entry becomes a Dato element in an OtrosDatos wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=false)>  _
    Public Property OtrosDatos() As n_tipo_otrodatoDato()
        Get
            Return Me.otrosDatosField
        End Get
        Set
            Me.otrosDatosField = Value
        End Set
    End Property
End Class

''' <summary>
''' Declares no members, so an instance serializes as an empty DatosMoneda element wherever it is
''' referenced.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_moneda
End Class

''' <summary>
''' Array item type for DatosCargos, carrying only an enum that is always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_cargoCargo
    
    Private claseCargoField As claves_cargo
    
    Public Property ClaseCargo() As claves_cargo
        Get
            Return Me.claseCargoField
        End Get
        Set
            Me.claseCargoField = Value
        End Set
    End Property
End Class

''' <summary>
''' Item type for SituacionesSiniestro. Its single enum is always serialized, so each entry yields
''' exactly one SituacionSiniestro child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_situacionsiniestroSituacion
    
    Private situacionSiniestroField As claves_situacionsiniestro
    
    Public Property SituacionSiniestro() As claves_situacionsiniestro
        Get
            Return Me.situacionSiniestroField
        End Get
        Set
            Me.situacionSiniestroField = Value
        End Set
    End Property
End Class

''' <summary>
''' Item type for AccionesSiniestro, holding one always-written enum per Accion element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_accionsiniestroAccion
    
    Private claseAccionField As claves_accionsiniestro
    
    Public Property ClaseAccion() As claves_accionsiniestro
        Get
            Return Me.claseAccionField
        End Get
        Set
            Me.claseAccionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Item type for Convenios, holding one always-written enum per Convenio element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_convenioConvenio
    
    Private claseConvenioField As claves_convenio
    
    Public Property ClaseConvenio() As claves_convenio
        Get
            Return Me.claseConvenioField
        End Get
        Set
            Me.claseConvenioField = Value
        End Set
    End Property
End Class

''' <summary>
''' Declares no members, so each DanoSiniestro entry is written as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_danosiniestroDanoSiniestro
End Class

''' <summary>
''' Declares no members, so each PagoSiniestro entry is written as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class n_tipo_pagosiniestroPagoSiniestro
End Class

''' <summary>
''' Receipt body. SituacionRecibo is always written. DatosImportes is omitted when Nothing, and
''' MovimientosRecibo becomes a wrapper of Movimiento elements in array order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_datosrecibo
    
    Private situacionReciboField As claves_situacionrecibo
    
    Private datosImportesField As tipo_importesrecibo
    
    Private movimientosReciboField() As n_tipo_movimientoreciboMovimiento
    
    Public Property SituacionRecibo() As claves_situacionrecibo
        Get
            Return Me.situacionReciboField
        End Get
        Set
            Me.situacionReciboField = Value
        End Set
    End Property
    
    Public Property DatosImportes() As tipo_importesrecibo
        Get
            Return Me.datosImportesField
        End Get
        Set
            Me.datosImportesField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Movimiento", IsNullable:=false)>  _
    Public Property MovimientosRecibo() As n_tipo_movimientoreciboMovimiento()
        Get
            Return Me.movimientosReciboField
        End Get
        Set
            Me.movimientosReciboField = Value
        End Set
    End Property
End Class

''' <summary>
''' Single-child wrapper. A Nothing DatosRecibo leaves an empty element, because this class has no
''' other content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_recibo
    
    Private datosReciboField As tipo_datosrecibo
    
    Public Property DatosRecibo() As tipo_datosrecibo
        Get
            Return Me.datosReciboField
        End Get
        Set
            Me.datosReciboField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one enum that is always serialized, so an instance never produces an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_liquidacion
    
    Private estadoLiquidacionField As claves_estadoliquidacion
    
    Public Property EstadoLiquidacion() As claves_estadoliquidacion
        Get
            Return Me.estadoLiquidacionField
        End Get
        Set
            Me.estadoLiquidacionField = Value
        End Set
    End Property
End Class
