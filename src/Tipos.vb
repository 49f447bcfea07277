' Defines the fixed code lists that the XML model reads and writes, one enumeration per list, each
' mapped by XmlSerializer to a simple type in the ProcesosEIAC namespace. On write the serializer
' emits the member name, or the text from an XmlEnumAttribute where there is one. On read it
' matches the incoming text exactly against those same strings and fails on anything else. No
' member sets an explicit value, so every integer value is the member's zero-based position in its
' declaration. That number matters only to code that casts, compares or stores the values. The
' enums hold no state and need no order of calls.
Option Strict On
Option Explicit On

''' <summary>
''' None of these members carries an XmlEnumAttribute, so each one serializes as its own name. HO is
''' written as "HO". Reading "ho", "H" or any other text that is not exactly a member name makes
''' XmlSerializer throw InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_sexo
    
    ''' <summary>
    ''' HO comes first and so has the value 0, which is also the default of any unassigned variable
    ''' or field of this type. Such a field therefore holds HO and is written as "HO" when
    ''' serialized.
    ''' </summary>
    HO
    
    MU
    
    ND
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionaccion
    
    ''' <summary>
    ''' The values follow declaration order: PD = 0, EC = 1, FI = 2. Inserting a member in the
    ''' middle would shift the integers of the members after it but leave their XML text unchanged,
    ''' so only code that relies on the numbers would notice.
    ''' </summary>
    PD
    
    EC
    
    FI
End Enum

''' <summary>
''' Five members give the values 0 to 4, with PR = 4. Under Option Strict, converting an Integer to
''' this type needs an explicit CType, and that conversion is not range-checked. CType(7,
''' claves_situacionpoliza) yields an unnamed value that XmlSerializer refuses to write.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionpoliza
    
    AN
    
    ES
    
    EV
    
    EX
    
    PR
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionrecibo
    
    ''' <summary>
    ''' PE is 0 here and also in claves_situacionsuplemento, but the two are distinct types.
    ''' Assigning one to the other needs an explicit conversion under Option Strict, and that
    ''' conversion carries over only the integer.
    ''' </summary>
    PE
    
    CO
    
    DE
    
    ''' <summary>
    ''' The text "AN" also names the first member of claves_situacionpoliza. The names don't clash
    ''' because each enum is its own scope. The serializer uses the declared type of the field being
    ''' read, so the same text becomes AN = 3 here and AN = 0 there.
    ''' </summary>
    AN
    
    LI
    
    RE
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionsiniestro
    
    ''' <summary>
    ''' The order is AP, CE, RA, RC, giving values 0 to 3. An unset field of this type defaults to
    ''' AP and is written as "AP".
    ''' </summary>
    AP
    
    CE
    
    RA
    
    RC
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_situacionsuplemento
    
    PE
    
    AC
    
    RE
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_soporte
    
    FP
    
    FE
    
    ''' <summary>
    ''' NI also names a member of four other enums in this file, with a different integer in each.
    ''' It is 2 here, 1 in claves_tipoidentificacion, 3 in claves_usoinmueble and claves_zona, and 6
    ''' in claves_usovehiculo. Only the XML text "NI" is shared, so integers can't be compared
    ''' across these types.
    ''' </summary>
    NI
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_telefono
    
    ''' <summary>
    ''' Seven members give the values 0 to 6, with CS = 0 and TR = 6. Text outside these seven codes
    ''' fails to deserialize.
    ''' </summary>
    CS
    
    FC
    
    FT
    
    MV
    
    OT
    
    PR
    
    TR
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipoidentificacion
    
    CI
    
    NI
    
    EX
    
    PS
    
    OT
    
    NO
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipologia_adhesion
    
    ''' <summary>
    ''' This list has a third member, SEMICERRADO = 2, that claves_tipologia_adhesion_agrupacion
    ''' lacks. The text "SEMICERRADO" therefore reads into this type but fails for the other.
    ''' </summary>
    ABIERTO
    
    CERRADO
    
    SEMICERRADO
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipologia_adhesion_agrupacion
    
    ''' <summary>
    ''' ABIERTO = 0 and CERRADO = 1, the same integers as in claves_tipologia_adhesion, so a CType
    ''' from this type to that one keeps the member. Going the other way,
    ''' CType(claves_tipologia_adhesion.SEMICERRADO, claves_tipologia_adhesion_agrupacion) gives the
    ''' unnamed value 2, and XmlSerializer throws when writing it.
    ''' </summary>
    ABIERTO
    
    CERRADO
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipologia_asegurados
    
    ''' <summary>
    ''' NOMINADO = 0, INNOMINADO = 1 and MIXTO = 2. The first two line up with
    ''' claves_tipologia_asegurados_agrupacion, so conversion between the types keeps them, while
    ''' MIXTO becomes the unnamed value 2 there.
    ''' </summary>
    NOMINADO
    
    INNOMINADO
    
    MIXTO
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipologia_asegurados_agrupacion
    
    ''' <summary>
    ''' This type has only two members, so incoming text "MIXTO" fails to deserialize into it even
    ''' though the related claves_tipologia_asegurados accepts it.
    ''' </summary>
    NOMINADO
    
    INNOMINADO
End Enum

''' <summary>
''' An identifier can't begin with a digit, so each member is named Item plus its code, and
''' XmlEnumAttribute supplies the text actually written and read. Item1001 is written as "1001". The
''' text is matched as a string, so "1001" maps to Item1001, while "01001" or " 1001" match nothing
''' and fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_tipologiasiniestro
    
    ''' <summary>
    ''' Each two-digit code is followed by the four-digit codes that begin with its digits. The
    ''' integer values are positions, not codes: Item10 = 0, Item1001 = 1, Item1023 = 23, Item11 =
    ''' 24. So CInt(Item11) is 24, not 11, and CType(1001, claves_tipologiasiniestro) gives an
    ''' unnamed value rather than Item1001.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("10")>  _
    Item10
    
    <System.Xml.Serialization.XmlEnumAttribute("1001")>  _
    Item1001
    
    <System.Xml.Serialization.XmlEnumAttribute("1002")>  _
    Item1002
    
    <System.Xml.Serialization.XmlEnumAttribute("1003")>  _
    Item1003
    
    <System.Xml.Serialization.XmlEnumAttribute("1004")>  _
    Item1004
    
    <System.Xml.Serialization.XmlEnumAttribute("1005")>  _
    Item1005
    
    <System.Xml.Serialization.XmlEnumAttribute("1006")>  _
    Item1006
    
    <System.Xml.Serialization.XmlEnumAttribute("1007")>  _
    Item1007
    
    <System.Xml.Serialization.XmlEnumAttribute("1008")>  _
    Item1008
    
    <System.Xml.Serialization.XmlEnumAttribute("1009")>  _
    Item1009
    
    <System.Xml.Serialization.XmlEnumAttribute("1010")>  _
    Item1010
    
    <System.Xml.Serialization.XmlEnumAttribute("1011")>  _
    Item1011
    
    <System.Xml.Serialization.XmlEnumAttribute("1012")>  _
    Item1012
    
    <System.Xml.Serialization.XmlEnumAttribute("1013")>  _
    Item1013
    
    <System.Xml.Serialization.XmlEnumAttribute("1014")>  _
    Item1014
    
    <System.Xml.Serialization.XmlEnumAttribute("1015")>  _
    Item1015
    
    <System.Xml.Serialization.XmlEnumAttribute("1016")>  _
    Item1016
    
    <System.Xml.Serialization.XmlEnumAttribute("1017")>  _
    Item1017
    
    <System.Xml.Serialization.XmlEnumAttribute("1018")>  _
    Item1018
    
    <System.Xml.Serialization.XmlEnumAttribute("1019")>  _
    Item1019
    
    <System.Xml.Serialization.XmlEnumAttribute("1020")>  _
    Item1020
    
    <System.Xml.Serialization.XmlEnumAttribute("1021")>  _
    Item1021
    
    <System.Xml.Serialization.XmlEnumAttribute("1022")>  _
    Item1022
    
    <System.Xml.Serialization.XmlEnumAttribute("1023")>  _
    Item1023
    
    ''' <summary>
    ''' Item11 is 24 because Item10 and the 23 codes from 1001 to 1023 take positions 0 to 23.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("11")>  _
    Item11
    
    <System.Xml.Serialization.XmlEnumAttribute("1101")>  _
    Item1101
    
    <System.Xml.Serialization.XmlEnumAttribute("1102")>  _
    Item1102
    
    <System.Xml.Serialization.XmlEnumAttribute("1103")>  _
    Item1103
    
    <System.Xml.Serialization.XmlEnumAttribute("1104")>  _
    Item1104
    
    <System.Xml.Serialization.XmlEnumAttribute("1105")>  _
    Item1105
    
    <System.Xml.Serialization.XmlEnumAttribute("1106")>  _
    Item1106
    
    <System.Xml.Serialization.XmlEnumAttribute("1107")>  _
    Item1107
    
    <System.Xml.Serialization.XmlEnumAttribute("12")>  _
    Item12
    
    <System.Xml.Serialization.XmlEnumAttribute("1201")>  _
    Item1201
    
    <System.Xml.Serialization.XmlEnumAttribute("1202")>  _
    Item1202
    
    <System.Xml.Serialization.XmlEnumAttribute("1203")>  _
    Item1203
    
    <System.Xml.Serialization.XmlEnumAttribute("1204")>  _
    Item1204
    
    <System.Xml.Serialization.XmlEnumAttribute("1205")>  _
    Item1205
    
    <System.Xml.Serialization.XmlEnumAttribute("1206")>  _
    Item1206
    
    <System.Xml.Serialization.XmlEnumAttribute("1207")>  _
    Item1207
    
    <System.Xml.Serialization.XmlEnumAttribute("1208")>  _
    Item1208
    
    <System.Xml.Serialization.XmlEnumAttribute("1209")>  _
    Item1209
    
    <System.Xml.Serialization.XmlEnumAttribute("1210")>  _
    Item1210
    
    <System.Xml.Serialization.XmlEnumAttribute("1211")>  _
    Item1211
    
    <System.Xml.Serialization.XmlEnumAttribute("13")>  _
    Item13
    
    <System.Xml.Serialization.XmlEnumAttribute("1301")>  _
    Item1301
    
    <System.Xml.Serialization.XmlEnumAttribute("1302")>  _
    Item1302
    
    <System.Xml.Serialization.XmlEnumAttribute("1303")>  _
    Item1303
    
    <System.Xml.Serialization.XmlEnumAttribute("1304")>  _
    Item1304
    
    <System.Xml.Serialization.XmlEnumAttribute("1305")>  _
    Item1305
    
    <System.Xml.Serialization.XmlEnumAttribute("1306")>  _
    Item1306
    
    <System.Xml.Serialization.XmlEnumAttribute("1307")>  _
    Item1307
    
    <System.Xml.Serialization.XmlEnumAttribute("1308")>  _
    Item1308
    
    <System.Xml.Serialization.XmlEnumAttribute("1309")>  _
    Item1309
    
    <System.Xml.Serialization.XmlEnumAttribute("1310")>  _
    Item1310
    
    <System.Xml.Serialization.XmlEnumAttribute("1311")>  _
    Item1311
    
    <System.Xml.Serialization.XmlEnumAttribute("1312")>  _
    Item1312
    
    <System.Xml.Serialization.XmlEnumAttribute("1313")>  _
    Item1313
    
    <System.Xml.Serialization.XmlEnumAttribute("1314")>  _
    Item1314
    
    <System.Xml.Serialization.XmlEnumAttribute("1315")>  _
    Item1315
    
    <System.Xml.Serialization.XmlEnumAttribute("1316")>  _
    Item1316
    
    <System.Xml.Serialization.XmlEnumAttribute("1317")>  _
    Item1317
    
    <System.Xml.Serialization.XmlEnumAttribute("1318")>  _
    Item1318
    
    <System.Xml.Serialization.XmlEnumAttribute("1319")>  _
    Item1319
    
    <System.Xml.Serialization.XmlEnumAttribute("1320")>  _
    Item1320
    
    <System.Xml.Serialization.XmlEnumAttribute("1321")>  _
    Item1321
    
    <System.Xml.Serialization.XmlEnumAttribute("1322")>  _
    Item1322
    
    <System.Xml.Serialization.XmlEnumAttribute("14")>  _
    Item14
    
    <System.Xml.Serialization.XmlEnumAttribute("1401")>  _
    Item1401
    
    <System.Xml.Serialization.XmlEnumAttribute("1402")>  _
    Item1402
    
    <System.Xml.Serialization.XmlEnumAttribute("1403")>  _
    Item1403
    
    <System.Xml.Serialization.XmlEnumAttribute("1404")>  _
    Item1404
    
    <System.Xml.Serialization.XmlEnumAttribute("1405")>  _
    Item1405
    
    <System.Xml.Serialization.XmlEnumAttribute("1406")>  _
    Item1406
    
    <System.Xml.Serialization.XmlEnumAttribute("1407")>  _
    Item1407
    
    <System.Xml.Serialization.XmlEnumAttribute("1408")>  _
    Item1408
    
    <System.Xml.Serialization.XmlEnumAttribute("1409")>  _
    Item1409
    
    <System.Xml.Serialization.XmlEnumAttribute("1410")>  _
    Item1410
    
    <System.Xml.Serialization.XmlEnumAttribute("1411")>  _
    Item1411
    
    <System.Xml.Serialization.XmlEnumAttribute("1412")>  _
    Item1412
    
    <System.Xml.Serialization.XmlEnumAttribute("1413")>  _
    Item1413
    
    <System.Xml.Serialization.XmlEnumAttribute("15")>  _
    Item15
    
    <System.Xml.Serialization.XmlEnumAttribute("1501")>  _
    Item1501
    
    <System.Xml.Serialization.XmlEnumAttribute("1502")>  _
    Item1502
    
    <System.Xml.Serialization.XmlEnumAttribute("1503")>  _
    Item1503
    
    <System.Xml.Serialization.XmlEnumAttribute("1504")>  _
    Item1504
    
    <System.Xml.Serialization.XmlEnumAttribute("1505")>  _
    Item1505
    
    <System.Xml.Serialization.XmlEnumAttribute("1506")>  _
    Item1506
    
    <System.Xml.Serialization.XmlEnumAttribute("1507")>  _
    Item1507
    
    <System.Xml.Serialization.XmlEnumAttribute("1508")>  _
    Item1508
    
    <System.Xml.Serialization.XmlEnumAttribute("1509")>  _
    Item1509
    
    <System.Xml.Serialization.XmlEnumAttribute("1510")>  _
    Item1510
    
    <System.Xml.Serialization.XmlEnumAttribute("1511")>  _
    Item1511
    
    <System.Xml.Serialization.XmlEnumAttribute("1512")>  _
    Item1512
    
    <System.Xml.Serialization.XmlEnumAttribute("1513")>  _
    Item1513
    
    <System.Xml.Serialization.XmlEnumAttribute("1514")>  _
    Item1514
    
    <System.Xml.Serialization.XmlEnumAttribute("1515")>  _
    Item1515
    
    <System.Xml.Serialization.XmlEnumAttribute("1516")>  _
    Item1516
    
    <System.Xml.Serialization.XmlEnumAttribute("1517")>  _
    Item1517
    
    <System.Xml.Serialization.XmlEnumAttribute("16")>  _
    Item16
    
    <System.Xml.Serialization.XmlEnumAttribute("1601")>  _
    Item1601
    
    <System.Xml.Serialization.XmlEnumAttribute("1602")>  _
    Item1602
    
    <System.Xml.Serialization.XmlEnumAttribute("1603")>  _
    Item1603
    
    <System.Xml.Serialization.XmlEnumAttribute("1604")>  _
    Item1604
    
    <System.Xml.Serialization.XmlEnumAttribute("1605")>  _
    Item1605
    
    <System.Xml.Serialization.XmlEnumAttribute("1606")>  _
    Item1606
    
    <System.Xml.Serialization.XmlEnumAttribute("1607")>  _
    Item1607
    
    <System.Xml.Serialization.XmlEnumAttribute("1608")>  _
    Item1608
    
    <System.Xml.Serialization.XmlEnumAttribute("1609")>  _
    Item1609
    
    <System.Xml.Serialization.XmlEnumAttribute("17")>  _
    Item17
    
    <System.Xml.Serialization.XmlEnumAttribute("1701")>  _
    Item1701
    
    <System.Xml.Serialization.XmlEnumAttribute("1702")>  _
    Item1702
    
    <System.Xml.Serialization.XmlEnumAttribute("1703")>  _
    Item1703
    
    <System.Xml.Serialization.XmlEnumAttribute("1704")>  _
    Item1704
    
    <System.Xml.Serialization.XmlEnumAttribute("1705")>  _
    Item1705
    
    <System.Xml.Serialization.XmlEnumAttribute("1706")>  _
    Item1706
    
    <System.Xml.Serialization.XmlEnumAttribute("1707")>  _
    Item1707
    
    <System.Xml.Serialization.XmlEnumAttribute("1708")>  _
    Item1708
    
    <System.Xml.Serialization.XmlEnumAttribute("1709")>  _
    Item1709
    
    <System.Xml.Serialization.XmlEnumAttribute("1710")>  _
    Item1710
    
    ''' <summary>
    ''' No member has the text "1711", so that code fails to deserialize. Item1712 takes position
    ''' 120, directly after Item1710 at 119.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1712")>  _
    Item1712
    
    <System.Xml.Serialization.XmlEnumAttribute("1713")>  _
    Item1713
    
    <System.Xml.Serialization.XmlEnumAttribute("1714")>  _
    Item1714
    
    ''' <summary>
    ''' Item18 is 123. The members Item1801 to Item1813 follow at 124 to 136, then Item1815 to
    ''' Item1821 at 137 to 143.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("18")>  _
    Item18
    
    <System.Xml.Serialization.XmlEnumAttribute("1801")>  _
    Item1801
    
    <System.Xml.Serialization.XmlEnumAttribute("1802")>  _
    Item1802
    
    <System.Xml.Serialization.XmlEnumAttribute("1803")>  _
    Item1803
    
    <System.Xml.Serialization.XmlEnumAttribute("1804")>  _
    Item1804
    
    <System.Xml.Serialization.XmlEnumAttribute("1805")>  _
    Item1805
    
    <System.Xml.Serialization.XmlEnumAttribute("1806")>  _
    Item1806
    
    <System.Xml.Serialization.XmlEnumAttribute("1807")>  _
    Item1807
    
    <System.Xml.Serialization.XmlEnumAttribute("1808")>  _
    Item1808
    
    <System.Xml.Serialization.XmlEnumAttribute("1809")>  _
    Item1809
    
    <System.Xml.Serialization.XmlEnumAttribute("1810")>  _
    Item1810
    
    <System.Xml.Serialization.XmlEnumAttribute("1811")>  _
    Item1811
    
    <System.Xml.Serialization.XmlEnumAttribute("1812")>  _
    Item1812
    
    <System.Xml.Serialization.XmlEnumAttribute("1813")>  _
    Item1813
    
    <System.Xml.Serialization.XmlEnumAttribute("1815")>  _
    Item1815
    
    <System.Xml.Serialization.XmlEnumAttribute("1816")>  _
    Item1816
    
    <System.Xml.Serialization.XmlEnumAttribute("1817")>  _
    Item1817
    
    <System.Xml.Serialization.XmlEnumAttribute("1818")>  _
    Item1818
    
    <System.Xml.Serialization.XmlEnumAttribute("1819")>  _
    Item1819
    
    <System.Xml.Serialization.XmlEnumAttribute("1820")>  _
    Item1820
    
    <System.Xml.Serialization.XmlEnumAttribute("1821")>  _
    Item1821
    
    ''' <summary>
    ''' Item1814 is declared after Item1821, so its integer is 144, while Item1813 is 136 and
    ''' Item1821 is 143. Sorting or comparing by enum value puts 1814 after 1821, although its XML
    ''' text is still "1814".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1814")>  _
    Item1814
    
    ''' <summary>
    ''' Item19 is 145, one past Item1814. Every later member's number depends on Item1814 staying
    ''' where it is.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("19")>  _
    Item19
    
    <System.Xml.Serialization.XmlEnumAttribute("1901")>  _
    Item1901
    
    <System.Xml.Serialization.XmlEnumAttribute("1902")>  _
    Item1902
    
    <System.Xml.Serialization.XmlEnumAttribute("1903")>  _
    Item1903
    
    <System.Xml.Serialization.XmlEnumAttribute("1904")>  _
    Item1904
    
    <System.Xml.Serialization.XmlEnumAttribute("1905")>  _
    Item1905
    
    <System.Xml.Serialization.XmlEnumAttribute("1906")>  _
    Item1906
    
    <System.Xml.Serialization.XmlEnumAttribute("1907")>  _
    Item1907
    
    <System.Xml.Serialization.XmlEnumAttribute("1908")>  _
    Item1908
    
    <System.Xml.Serialization.XmlEnumAttribute("1909")>  _
    Item1909
    
    <System.Xml.Serialization.XmlEnumAttribute("1910")>  _
    Item1910
    
    <System.Xml.Serialization.XmlEnumAttribute("1911")>  _
    Item1911
    
    <System.Xml.Serialization.XmlEnumAttribute("1912")>  _
    Item1912
    
    <System.Xml.Serialization.XmlEnumAttribute("1913")>  _
    Item1913
    
    <System.Xml.Serialization.XmlEnumAttribute("1914")>  _
    Item1914
    
    <System.Xml.Serialization.XmlEnumAttribute("1915")>  _
    Item1915
    
    <System.Xml.Serialization.XmlEnumAttribute("20")>  _
    Item20
    
    <System.Xml.Serialization.XmlEnumAttribute("2001")>  _
    Item2001
    
    <System.Xml.Serialization.XmlEnumAttribute("2002")>  _
    Item2002
    
    <System.Xml.Serialization.XmlEnumAttribute("2003")>  _
    Item2003
    
    <System.Xml.Serialization.XmlEnumAttribute("2004")>  _
    Item2004
    
    ''' <summary>
    ''' No member carries the text "2005". Item2006 directly follows Item2004, so their integers are
    ''' consecutive: 165 and 166.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("2006")>  _
    Item2006
    
    <System.Xml.Serialization.XmlEnumAttribute("2007")>  _
    Item2007
    
    <System.Xml.Serialization.XmlEnumAttribute("2008")>  _
    Item2008
    
    <System.Xml.Serialization.XmlEnumAttribute("2009")>  _
    Item2009
    
    <System.Xml.Serialization.XmlEnumAttribute("2010")>  _
    Item2010
    
    <System.Xml.Serialization.XmlEnumAttribute("2011")>  _
    Item2011
    
    <System.Xml.Serialization.XmlEnumAttribute("2012")>  _
    Item2012
    
    <System.Xml.Serialization.XmlEnumAttribute("2013")>  _
    Item2013
    
    <System.Xml.Serialization.XmlEnumAttribute("21")>  _
    Item21
    
    <System.Xml.Serialization.XmlEnumAttribute("2101")>  _
    Item2101
    
    <System.Xml.Serialization.XmlEnumAttribute("2102")>  _
    Item2102
    
    <System.Xml.Serialization.XmlEnumAttribute("2103")>  _
    Item2103
    
    <System.Xml.Serialization.XmlEnumAttribute("2104")>  _
    Item2104
    
    <System.Xml.Serialization.XmlEnumAttribute("2105")>  _
    Item2105
    
    <System.Xml.Serialization.XmlEnumAttribute("2106")>  _
    Item2106
    
    ''' <summary>
    ''' Item2107 is the last member, at position 181, so the enum has 182 named values. Any integer
    ''' above 181 cast to this type has no name, and XmlSerializer throws when asked to write it.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("2107")>  _
    Item2107
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_transaccion
    
    ''' <summary>
    ''' Or is a reserved word in Visual Basic, so the member is written in brackets. The brackets
    ''' are not part of the name, and the member serializes as "OR" with value 0.
    ''' </summary>
    [OR]
    
    CM
    
    CO
    
    RE
    
    SO
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_usoinmueble
    
    ''' <summary>
    ''' AL = 0, HA = 1, SE = 2 and NI = 3. AL and NI also appear in claves_usovehiculo, where AL is
    ''' 0 but NI is 6. CType(claves_usoinmueble.NI, claves_usovehiculo) therefore yields OS, not NI.
    ''' </summary>
    AL
    
    HA
    
    SE
    
    NI
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_usovehiculo
    
    ''' <summary>
    ''' Seven members give the values 0 to 6. Moving NI from the end would change its integer but
    ''' not its XML text "NI".
    ''' </summary>
    AL
    
    CL
    
    EM
    
    OS
    
    PA
    
    SP
    
    NI
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_version
    
    ''' <summary>
    ''' This is the only member. Its text "6.0" can't be an identifier, so it is named Item60. As
    ''' value 0 it is also the default, so an unassigned field of this type is written as "6.0".
    ''' Incoming text such as "6" or "6.00" matches nothing and fails to deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("6.0")>  _
    Item60
End Enum

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Enum claves_zona
    
    ''' <summary>
    ''' DE = 0 here, while the same text is DE = 2 in claves_situacionrecibo. An unset zone field
    ''' defaults to DE and is written as "DE".
    ''' </summary>
    DE
    
    PO
    
    UR
    
    ''' <summary>
    ''' NI is 3, the same integer NI has in claves_usoinmueble. That is the only pairing in this
    ''' file where NI's number agrees across types.
    ''' </summary>
    NI
End Enum
