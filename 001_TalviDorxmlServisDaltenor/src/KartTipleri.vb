Option Strict Off
Option Explicit On


'''<summary>
''' The card type that the ff_kartSinif... calls take. No file names its members; this holds
''' the one member that lets those calls be made.
'''</summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://root.velvoro.com")>  _
Public Enum KartTipleri
    
    '''<remarks/>
    Kart
End Enum
