' Defines the closed code lists that XML values in one shared schema namespace may hold, one enum
' per list, so XmlSerializer can turn each short code in a document into a typed value and back.
' Each member's name is exactly the text read and written, or its XmlEnum text where one is given.
' That makes the member identifiers the wire format, so renaming any of them changes what is
' accepted. The enums share no state and need no call order.
Option Strict Off
Option Explicit On


''' <summary>
''' Every enum here carries the same three attributes. Serializable lets the type take part in
''' runtime serialization, and XmlType places the type in the namespace shared by the whole file,
''' which sets its qualified name in the schema. Members have no explicit values, so they count up
''' from 0 in declaration order: CA is 0 and SU is 6. An unassigned variable of the type holds 0,
''' which serializes as the first member, CA, rather than as an empty value.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_claserecibo
    ''' <summary>
    ''' When reading, XmlSerializer matches the text exactly and case-sensitively against these
    ''' names. An element or attribute holding any other text, such as a lower-case "ca", makes
    ''' deserialization throw instead of yielding a default.
    ''' </summary>
    CA
    EX
    MO
    NP
    PA
    PB
    SU
End Enum

''' <summary>
''' Two-member lists follow the same zero-based rule: CO is 0 and TX is 1. Casting an integer such
''' as 2 to this type compiles and runs, but it produces a value XmlSerializer refuses to write,
''' since no member matches it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_claseregularizacion
    CO
    TX
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_claseseguro
    AH
    JU
    PR
    VI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_clasesiniestro
    ''' <summary>
    ''' The same code text can appear in several enums, as CA does here and in claves_claserecibo.
    ''' Each member is scoped to its own type, so the enum type of the value decides which list a
    ''' code is checked against.
    ''' </summary>
    CA
    MO
    DE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_clasesuplemento
    AL
    BA
    CA
    CC
    CR
    CT
    DC
    DE
    EV
    EC
    IC
    ''' <summary>
    ''' The brackets escape a Visual Basic keyword so it can be used as a member name. They are not
    ''' part of the name, so XmlSerializer still reads and writes the plain text IN. The same holds
    ''' for [AS], [OF], [ME] and [OR] further down.
    ''' </summary>
    [IN]
    PC
    RE
    RH
    RP
    ''' <summary>
    ''' NI is the last of seventeen members, so its underlying value is 16. Other lists also end
    ''' with NI, but at different numbers, such as 5 in claves_comunidad and 3 in claves_zona.
    ''' Integer values therefore do not line up across types.
    ''' </summary>
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_clasetasa
    TC
    TM
    VA
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_clasevehiculo
    AU
    CA
    CI
    CF
    CT
    CV
    FU
    [IN]
    MO
    MT
    QD
    RE
    TR
    TT
    TU
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_codigoproceso
    ''' <summary>
    ''' Codes made only of digits cannot be identifiers, so each member gets an Item prefix and an
    ''' XmlEnum attribute that maps it back to the digit string. The attribute text, not the member
    ''' name, appears in the XML. Changing that text makes documents carrying the old code fail to
    ''' deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("131")>  _
    Item131
    <System.Xml.Serialization.XmlEnumAttribute("132")>  _
    Item132
    <System.Xml.Serialization.XmlEnumAttribute("133")>  _
    Item133
    <System.Xml.Serialization.XmlEnumAttribute("151")>  _
    Item151
    <System.Xml.Serialization.XmlEnumAttribute("199")>  _
    Item199
    <System.Xml.Serialization.XmlEnumAttribute("211")>  _
    Item211
    <System.Xml.Serialization.XmlEnumAttribute("212")>  _
    Item212
    <System.Xml.Serialization.XmlEnumAttribute("213")>  _
    Item213
    <System.Xml.Serialization.XmlEnumAttribute("251")>  _
    Item251
    <System.Xml.Serialization.XmlEnumAttribute("261")>  _
    Item261
    <System.Xml.Serialization.XmlEnumAttribute("269")>  _
    Item269
    <System.Xml.Serialization.XmlEnumAttribute("299")>  _
    Item299
    <System.Xml.Serialization.XmlEnumAttribute("311")>  _
    Item311
    <System.Xml.Serialization.XmlEnumAttribute("361")>  _
    Item361
    <System.Xml.Serialization.XmlEnumAttribute("399")>  _
    Item399
    ''' <summary>
    ''' Declaration order is not numeric order here: Item271 follows Item399, Item761 follows
    ''' Item774, and Item371 follows Item775. Underlying values follow declaration, so Item399 is 14
    ''' and Item271 is 15. A comparison such as value &lt; Item311 therefore does not follow the
    ''' order of the digit text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("271")>  _
    Item271
    <System.Xml.Serialization.XmlEnumAttribute("721")>  _
    Item721
    <System.Xml.Serialization.XmlEnumAttribute("722")>  _
    Item722
    <System.Xml.Serialization.XmlEnumAttribute("723")>  _
    Item723
    <System.Xml.Serialization.XmlEnumAttribute("724")>  _
    Item724
    <System.Xml.Serialization.XmlEnumAttribute("771")>  _
    Item771
    <System.Xml.Serialization.XmlEnumAttribute("772")>  _
    Item772
    <System.Xml.Serialization.XmlEnumAttribute("773")>  _
    Item773
    <System.Xml.Serialization.XmlEnumAttribute("774")>  _
    Item774
    <System.Xml.Serialization.XmlEnumAttribute("761")>  _
    Item761
    <System.Xml.Serialization.XmlEnumAttribute("775")>  _
    Item775
    <System.Xml.Serialization.XmlEnumAttribute("371")>  _
    Item371
    <System.Xml.Serialization.XmlEnumAttribute("372")>  _
    Item372
    <System.Xml.Serialization.XmlEnumAttribute("841")>  _
    Item841
    <System.Xml.Serialization.XmlEnumAttribute("861")>  _
    Item861
    ''' <summary>
    ''' Item500 and Item501 close the list even though their codes are lower than most before them,
    ''' so their underlying values are 30 and 31.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("500")>  _
    Item500
    <System.Xml.Serialization.XmlEnumAttribute("501")>  _
    Item501
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_combustible
    DI
    EL
    GA
    GL
    GE
    HI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_comunidad
    CO
    EG
    EO
    EV
    EW
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_conductor
    HA
    OC
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_convenio
    ''' <summary>
    ''' [AS] is escaped because As is a keyword; its XML text is AS, and as the first member it is
    ''' also the default value 0.
    ''' </summary>
    [AS]
    CA
    CE
    CM
    CP
    CS
    CV
    SD
    VM
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_devolucion
    DC
    EF
    ET
    EP
    GC
    GI
    PD
    RD
    PA
    OT
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_duracionpoliza
    DE
    NE
    RE
    TE
    TR
    UN
    ND
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_duracionprestamo
    AA
    DD
    HH
    MM
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_estadocivil
    CA
    DI
    SE
    SO
    VI
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_estadoliquidacion
    AN
    LI
    PE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_figura
    AD
    BE
    CO
    PE
    PR
    SU
    TE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_formapago
    CH
    CC
    ''' <summary>
    ''' Both [IN] and [OF] are escaped keywords, with values 2 and 3. Their XML text has no
    ''' brackets.
    ''' </summary>
    [IN]
    [OF]
    PC
    TA
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_fraccionpago
    ''' <summary>
    ''' [ME] is escaped because Me is a keyword. It is the first member here, value 0, while in
    ''' claves_periodo the same text is the third member, value 2.
    ''' </summary>
    [ME]
    BI
    TR
    CU
    SE
    AN
    UN
    EX
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_franquicia
    AA
    PE
    PO
    PS
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_importeliquidacion
    BR
    LI
    PA
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_mediador
    BS
    CO
    EX
    VI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_mediotransporte
    AE
    FL
    MA
    TE
    OT
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_obra
    EO
    EV
    GA
    LC
    VU
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_otroimporte
    BO
    DE
    MA
    RE
    SU
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_periodo
    DI
    SE
    [ME]
    BI
    TR
    CU
    SM
    AN
    SP
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_posicionsiniestro
    CU
    RE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_ramo
    ''' <summary>
    ''' Each member maps to a digit string, as in claves_codigoproceso. The XML carries text, so
    ''' "2101" and "211" are distinct codes regardless of length. Values follow declaration rather
    ''' than magnitude, so Item291 is 13 and Item2101 is 14. Item211 exists in both enums, with
    ''' value 2 here and 5 in claves_codigoproceso.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("111")>  _
    Item111
    <System.Xml.Serialization.XmlEnumAttribute("121")>  _
    Item121
    <System.Xml.Serialization.XmlEnumAttribute("211")>  _
    Item211
    <System.Xml.Serialization.XmlEnumAttribute("221")>  _
    Item221
    <System.Xml.Serialization.XmlEnumAttribute("231")>  _
    Item231
    <System.Xml.Serialization.XmlEnumAttribute("241")>  _
    Item241
    <System.Xml.Serialization.XmlEnumAttribute("251")>  _
    Item251
    <System.Xml.Serialization.XmlEnumAttribute("261")>  _
    Item261
    <System.Xml.Serialization.XmlEnumAttribute("271")>  _
    Item271
    <System.Xml.Serialization.XmlEnumAttribute("272")>  _
    Item272
    <System.Xml.Serialization.XmlEnumAttribute("273")>  _
    Item273
    <System.Xml.Serialization.XmlEnumAttribute("281")>  _
    Item281
    <System.Xml.Serialization.XmlEnumAttribute("282")>  _
    Item282
    <System.Xml.Serialization.XmlEnumAttribute("291")>  _
    Item291
    <System.Xml.Serialization.XmlEnumAttribute("2101")>  _
    Item2101
    <System.Xml.Serialization.XmlEnumAttribute("2111")>  _
    Item2111
    <System.Xml.Serialization.XmlEnumAttribute("2121")>  _
    Item2121
    <System.Xml.Serialization.XmlEnumAttribute("2131")>  _
    Item2131
    <System.Xml.Serialization.XmlEnumAttribute("2141")>  _
    Item2141
    <System.Xml.Serialization.XmlEnumAttribute("2151")>  _
    Item2151
    <System.Xml.Serialization.XmlEnumAttribute("2161")>  _
    Item2161
    <System.Xml.Serialization.XmlEnumAttribute("2171")>  _
    Item2171
    <System.Xml.Serialization.XmlEnumAttribute("2181")>  _
    Item2181
    <System.Xml.Serialization.XmlEnumAttribute("2191")>  _
    Item2191
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_reactivacion
    AR
    ER
    RE
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_sexo
    HO
    MU
    ND
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionpoliza
    AN
    ES
    EV
    EX
    PR
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionrecibo
    PE
    CO
    DE
    AN
    LI
    RE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionsiniestro
    AP
    CE
    LI
    PR
    RA
    RC
    RP
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionsuplemento
    PE
    AC
    RE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipoidentificacion
    CI
    NI
    EX
    PS
    OT
    ''' <summary>
    ''' NO is given the explicit value 999, while CI through OT keep 0 through 4. The number only
    ''' matters where the enum is used as an integer, because XmlSerializer still writes the text
    ''' NO. A value of 5, between OT and NO, matches no member and cannot be serialized.
    ''' </summary>
    NO = 999
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_transaccion
    ''' <summary>
    ''' [OR] is escaped because Or is an operator keyword. It holds 0, so a fresh variable of this
    ''' type defaults to OR.
    ''' </summary>
    [OR]
    CM
    CO
    RE
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_usoinmueble
    AL
    HA
    SE
    NI
End Enum

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_usovehiculo
    AL
    EM
    OS
    PA
    SP
    NI
End Enum

''' <summary>
''' Inserting a member in the middle of any list shifts the integer value of every member after it.
''' Adding one before UR here would move UR from 2 to 3 and NI from 3 to 4, while the XML text of
''' each stays the same.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_zona
    DE
    PO
    UR
    NI
End Enum
