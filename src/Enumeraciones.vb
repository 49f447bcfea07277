''' <summary>
''' Defines fixed code lists that XmlSerializer reads and writes as XML text, each enum bound to the
''' same XML namespace by XmlTypeAttribute. The enums hold no logic or shared state, and none of
''' them depends on another. A member normally serializes under its own name, matched
''' case-sensitively. Where the required text is not a legal Visual Basic identifier,
''' XmlEnumAttribute supplies the text: this covers digit-only codes and codes with hyphens.
''' Bracketed names are used where a code is a Visual Basic keyword. Reading a document whose text
''' matches no member makes deserialization fail with an InvalidOperationException, so the members
''' must stay in step with the schema values they stand for.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_anulacionrecibo
    ''' <summary>
    ''' With no XmlEnumAttribute, the member name is the XML text, so CA is written and read as CA.
    ''' Renaming a member here changes the document format and stops older documents from
    ''' deserializing.
    ''' </summary>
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
    ''' <summary>
    ''' The underlying Integer values are implicit and count from 0 in declaration order, so NI, the
    ''' eleventh member, is 10. Inserting a member above it shifts that number while the XML text NI
    ''' stays the same, so code that stores these values as integers must not depend on the
    ''' position.
    ''' </summary>
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_bien
    ''' <summary>
    ''' As the first member, CONTENIDO has value 0, which is also the default of the type. A field
    ''' of claves_bien that is never assigned therefore holds CONTENIDO rather than an empty or
    ''' missing value.
    ''' </summary>
    CONTENIDO
    CONTINENTE
    CA
    RC
    RCC
    MERCADERIAS
    OVJ
    OTROS
End Enum

''' <summary>
''' With three members, WEB is 0, PT is 1 and TF is 2. Any other Integer can still be cast to this
''' type, but XmlSerializer cannot write such a value as text.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_canalcontratacion
    WEB
    PT
    TF
End Enum

''' <summary>
''' Longer codes such as REDD and RSOA sit beside two-letter ones. Matching is on the whole name, so
''' the text RE selects only RE and never a longer member that starts with it.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_cargo
    AR
    CN
    CL
    IM
    IP
    RE
    REDD
    REPB
    RSOA
    RDM
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_categoriavehiculo
    CA
    MO
    TU
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_causarelacion
    AC
    AP
    DC
    RP
    SE
End Enum

''' <summary>
''' Two members here need XmlEnumAttribute because their XML text contains a hyphen, while BOMBEROS,
''' GC and MOV serialize under their own names.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseautoridad
    BOMBEROS
    GC
    ''' <summary>
    ''' A hyphen cannot appear in an identifier, so the member is named POLAUTO and the attribute
    ''' maps it to POL-AUTO in both directions. A document containing the plain text POLAUTO matches
    ''' no member and fails to deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("POL-AUTO")>
    POLAUTO
    ''' <summary>
    ''' The same mapping gives POL-LOCAL for POLLOCAL. Code that compares against the XML text must
    ''' use the hyphenated form, while code that uses the enum works with the member name.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("POL-LOCAL")>
    POLLOCAL
    MOV
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasecentrofacturacion
    CPL
    SPL
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasecomision
    ''' <summary>
    ''' ME is a Visual Basic keyword, so the name is escaped with brackets. The brackets are not
    ''' part of the identifier, so the member still serializes as ME, and code refers to it as
    ''' claves_clasecomision.ME.
    ''' </summary>
    [ME]
    MI
    OT
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseconcepto
    AI
    CA
    OC
    PU
    RA
    RC
    RI
    RE
    SU
    OT
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasecontratacion
    AX
    DE
    EN
    ''' <summary>
    ''' OF is the keyword Of in Visual Basic, so it is bracketed. The serialized text is OF with no
    ''' attribute needed.
    ''' </summary>
    [OF]
    EM
    OT
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseembarcacion
    MA
    MO
    NE
    SR
    VE
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseexpediente
    DP
    LE
    RC
    RE
    CR
    DA
    EC
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasegestion
    CO
    ''' <summary>
    ''' The same escaping as in claves_clasecomision applies. Because each enum scopes its own
    ''' members, the two ME members are distinct types and cannot be compared or assigned across
    ''' enums without a cast.
    ''' </summary>
    [ME]
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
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

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claselimite
    AA
    ''' <summary>
    ''' AS is a keyword, so it is bracketed, and it serializes as AS.
    ''' </summary>
    [AS]
    PC
    PS
    NI
End Enum

''' <summary>
''' With only two members, LI is 0 and CE is 1.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseliquidacion
    LI
    CE
End Enum

''' <summary>
''' These eight members run from 0 for AE to 7 for LI, in declaration order rather than alphabetical
''' order.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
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

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasepoliza
    AN
    CA
    NP
    SU
    PC
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claserecibo
    CA
    EX
    PA
    MO
    NP
    PB
    SU
    AE
    TR
    AP
    PC
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseregularizacion
    CO
    TX
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_claseseguro
    AH
    JU
    PR
    VI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasesiniestro
    CA
    MO
    DE
End Enum

''' <summary>
''' This is the largest two-letter code list in the file, with 18 members. CP comes last with value
''' 17, after NI, so NI here is 16 and not the last value as it is in several other enums.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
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
    ''' IN is a keyword, so it is bracketed, and it is written as IN.
    ''' </summary>
    [IN]
    PC
    RE
    RH
    RP
    NI
    CP
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasetasa
    TC
    TM
    VA
End Enum

''' <summary>
''' This enum has 17 members, from AU at 0 to NI at 16. The [IN] member uses the same keyword
''' escaping as in claves_clasesuplemento.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_clasevehiculo
    AU
    CA
    CF
    CI
    CR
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

''' <summary>
''' Every code in this enum is digits only. An identifier cannot start with a digit, so each member
''' is named with an Item prefix, and XmlEnumAttribute gives the text actually written and read.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_codigoproceso
    ''' <summary>
    ''' Item131 serializes as 131 but has the Integer value 0. Casting a member to Integer therefore
    ''' never gives the code in its XML text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("131")>
    Item131
    <System.Xml.Serialization.XmlEnumAttribute("132")>
    Item132
    <System.Xml.Serialization.XmlEnumAttribute("133")>
    Item133
    <System.Xml.Serialization.XmlEnumAttribute("134")>
    Item134
    <System.Xml.Serialization.XmlEnumAttribute("151")>
    Item151
    <System.Xml.Serialization.XmlEnumAttribute("199")>
    Item199
    <System.Xml.Serialization.XmlEnumAttribute("211")>
    Item211
    <System.Xml.Serialization.XmlEnumAttribute("212")>
    Item212
    <System.Xml.Serialization.XmlEnumAttribute("213")>
    Item213
    <System.Xml.Serialization.XmlEnumAttribute("214")>
    Item214
    <System.Xml.Serialization.XmlEnumAttribute("251")>
    Item251
    <System.Xml.Serialization.XmlEnumAttribute("261")>
    Item261
    <System.Xml.Serialization.XmlEnumAttribute("269")>
    Item269
    <System.Xml.Serialization.XmlEnumAttribute("299")>
    Item299
    ''' <summary>
    ''' Members are not in numeric order of their text. Item299 is 13 and Item271 is 14, so sorting
    ''' or comparing members as integers does not follow the numeric order of the codes.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("271")>
    Item271
    <System.Xml.Serialization.XmlEnumAttribute("721")>
    Item721
    <System.Xml.Serialization.XmlEnumAttribute("722")>
    Item722
    <System.Xml.Serialization.XmlEnumAttribute("723")>
    Item723
    <System.Xml.Serialization.XmlEnumAttribute("724")>
    Item724
    <System.Xml.Serialization.XmlEnumAttribute("771")>
    Item771
    <System.Xml.Serialization.XmlEnumAttribute("772")>
    Item772
    <System.Xml.Serialization.XmlEnumAttribute("773")>
    Item773
    <System.Xml.Serialization.XmlEnumAttribute("774")>
    Item774
    ''' <summary>
    ''' Item761 is declared after Item774, so it has value 23, while Item774 is 22 and Item775 is
    ''' 24.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("761")>
    Item761
    <System.Xml.Serialization.XmlEnumAttribute("775")>
    Item775
    <System.Xml.Serialization.XmlEnumAttribute("311")>
    Item311
    <System.Xml.Serialization.XmlEnumAttribute("361")>
    Item361
    <System.Xml.Serialization.XmlEnumAttribute("399")>
    Item399
    <System.Xml.Serialization.XmlEnumAttribute("371")>
    Item371
    <System.Xml.Serialization.XmlEnumAttribute("372")>
    Item372
    <System.Xml.Serialization.XmlEnumAttribute("841")>
    Item841
    <System.Xml.Serialization.XmlEnumAttribute("861")>
    Item861
    ''' <summary>
    ''' Item500 has value 32, and Item502, the last of the 35 members, has value 34. Parsing the
    ''' text 500 as a number and casting it to this type would give a value outside the defined
    ''' members.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("500")>
    Item500
    <System.Xml.Serialization.XmlEnumAttribute("501")>
    Item501
    <System.Xml.Serialization.XmlEnumAttribute("502")>
    Item502
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_combustible
    DI
    EL
    GA
    GL
    GE
    HI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_comercializacion
    AC
    CA
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_comunidad
    CO
    EG
    EO
    EV
    EW
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_condicion
    CONDUCTOR
    OCUPANTE
    PEATON
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_conductor
    HA
    OC
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_consentimiento
    CD
    CP
    PC
    RI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_convenio
    [AS]
    CA
    CE
    CM
    CP
    CS
    CV
    SD
    VM
    OC
    SC
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_devolucion
    DC
    EF
    EH
    ET
    EP
    GC
    GI
    PD
    RD
    PA
    OT
End Enum

''' <summary>
''' XmlEnumAttribute keeps the leading zero, so Item01 is written as 01. A document that carries the
''' text 1 matches no member.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_distribucionpago
    ''' <summary>
    ''' Item01 has value 0 and Item06 has value 5, one less than the number in each member's text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("01")>
    Item01
    <System.Xml.Serialization.XmlEnumAttribute("02")>
    Item02
    <System.Xml.Serialization.XmlEnumAttribute("03")>
    Item03
    <System.Xml.Serialization.XmlEnumAttribute("04")>
    Item04
    <System.Xml.Serialization.XmlEnumAttribute("05")>
    Item05
    <System.Xml.Serialization.XmlEnumAttribute("06")>
    Item06
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_duracionpoliza
    DE
    NE
    RE
    TE
    TR
    UN
    ND
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_duracionprestamo
    AA
    DD
    HH
    MM
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_email
    PR
    OT
    TR
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_estadocivil
    CA
    DI
    SE
    SO
    VI
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_estadoexpediente
    DE
    LI
    PE
    RE
    TE
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_estadoliquidacion
    AN
    LI
    PE
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_figura
    AD
    BE
    CO
    PA
    PE
    PR
    SU
    TE
    TS
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_figuraaccion
    AB
    EA
    PE
    RE
    TA
    TR
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_formapago
    CH
    CC
    [IN]
    [OF]
    PC
    TA
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_formapagopb
    CR
    RP
    EX
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_fraccionpago
    [ME]
    BI
    TR
    CU
    SE
    AN
    UN
    EX
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_franquicia
    AA
    PE
    PO
    PS
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_importeliquidacion
    BR
    LI
    PA
End Enum

''' <summary>
''' The XML texts run from 1 to 9 while the values run from 0 to 8. For example, Item1 is 0 and
''' Item9 is 8, so the text is always one more than the cast value.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_listamatricula
    <System.Xml.Serialization.XmlEnumAttribute("1")>
    Item1
    <System.Xml.Serialization.XmlEnumAttribute("2")>
    Item2
    <System.Xml.Serialization.XmlEnumAttribute("3")>
    Item3
    <System.Xml.Serialization.XmlEnumAttribute("4")>
    Item4
    <System.Xml.Serialization.XmlEnumAttribute("5")>
    Item5
    <System.Xml.Serialization.XmlEnumAttribute("6")>
    Item6
    <System.Xml.Serialization.XmlEnumAttribute("7")>
    Item7
    <System.Xml.Serialization.XmlEnumAttribute("8")>
    Item8
    <System.Xml.Serialization.XmlEnumAttribute("9")>
    Item9
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_mediador
    BS
    CO
    EX
    VI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_mediotransporte
    AE
    FL
    MA
    TE
    OT
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_modalidadvaloracion
    PR
    VE
    VN
    VP
    VT
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_obra
    EO
    EV
    GA
    LC
    VU
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_otroimporte
    BO
    DE
    MA
    RE
    SU
    PB
    PC
    PD
    PR
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_pagador
    ASEGURADO
    TERCERO
    TOMADOR
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_perfil
    BL
    FC
    [IN]
    LI
    TW
    WP
    WT
    YT
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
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

''' <summary>
''' Names such as A1, C1E and D1E start with a letter, so they are legal identifiers and need no
''' XmlEnumAttribute. Single-letter members like A, B, C and D are matched exactly, so the text A
''' selects only A and never A1 or AM.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_permiso
    AM
    A1
    A2
    A
    B
    BTP
    BE
    C1
    C1E
    C
    CE
    D1
    D1E
    D
    DE
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_posicionsiniestro
    CU
    RE
    [IN]
    NA
End Enum

''' <summary>
''' Like claves_codigoproceso, these 24 digit codes use an Item prefix and explicit XML text.
''' Several codes, such as 211, 251, 261 and 271, also appear in that enum, but the two types are
''' separate and their members have different Integer values.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_ramo
    <System.Xml.Serialization.XmlEnumAttribute("111")>
    Item111
    <System.Xml.Serialization.XmlEnumAttribute("121")>
    Item121
    <System.Xml.Serialization.XmlEnumAttribute("211")>
    Item211
    <System.Xml.Serialization.XmlEnumAttribute("221")>
    Item221
    <System.Xml.Serialization.XmlEnumAttribute("231")>
    Item231
    <System.Xml.Serialization.XmlEnumAttribute("241")>
    Item241
    <System.Xml.Serialization.XmlEnumAttribute("251")>
    Item251
    <System.Xml.Serialization.XmlEnumAttribute("261")>
    Item261
    <System.Xml.Serialization.XmlEnumAttribute("271")>
    Item271
    <System.Xml.Serialization.XmlEnumAttribute("272")>
    Item272
    <System.Xml.Serialization.XmlEnumAttribute("273")>
    Item273
    <System.Xml.Serialization.XmlEnumAttribute("281")>
    Item281
    <System.Xml.Serialization.XmlEnumAttribute("282")>
    Item282
    <System.Xml.Serialization.XmlEnumAttribute("291")>
    Item291
    ''' <summary>
    ''' The four-digit codes follow Item291, so Item2101 has value 14. Item2191, the last member,
    ''' has value 23.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("2101")>
    Item2101
    <System.Xml.Serialization.XmlEnumAttribute("2111")>
    Item2111
    <System.Xml.Serialization.XmlEnumAttribute("2121")>
    Item2121
    <System.Xml.Serialization.XmlEnumAttribute("2131")>
    Item2131
    <System.Xml.Serialization.XmlEnumAttribute("2141")>
    Item2141
    <System.Xml.Serialization.XmlEnumAttribute("2151")>
    Item2151
    <System.Xml.Serialization.XmlEnumAttribute("2161")>
    Item2161
    <System.Xml.Serialization.XmlEnumAttribute("2171")>
    Item2171
    <System.Xml.Serialization.XmlEnumAttribute("2181")>
    Item2181
    <System.Xml.Serialization.XmlEnumAttribute("2191")>
    Item2191
End Enum

''' <summary>
''' This enum has four members, from AR at 0 to NI at 3, and follows the same name-equals-text rule
''' as the other unmarked enums.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_reactivacion
    AR
    ER
    RE
    NI
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_responsabilidad
    ''' <summary>
    ''' CAUSANTE is 0, so it is the value of any unassigned field of this type.
    ''' </summary>
    CAUSANTE
    PERJUDICADO
End Enum

''' <summary>
''' The last enum in the file has two members: AB is 0 and AC is 1.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_rolcoaseguro
    AB
    AC
End Enum
