' Defines a single row type of eighteen properties bound to unqualified XML elements of the same
' name. DISPLAYORDER is the only Integer; every other property is a string. Each accessor only
' stores or returns its backing field, with no conversion, validation or dependency between
' fields, so the class serves purely as a data carrier for XmlSerializer or runtime serialization.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base



Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' Serializable lets the runtime serializer copy the private fields, while the XML shape comes
    ''' from the per-property element attributes.
    ''' </summary>
    <Serializable()>
   Public Class RSZWMD_X_ITEMPARAM
        Private _NAMESPACEPREFIX as String
        ''' <summary>
        ''' Form Unqualified binds the element by local name with no namespace prefix. A Nothing
        ''' value writes no element, and a missing element reads back as Nothing.
        ''' </summary>
        <XmlElementAttribute("NAMESPACEPREFIX", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NAMESPACEPREFIX as String
            Get
                Return _NAMESPACEPREFIX
            End Get
            Set
                _NAMESPACEPREFIX = value
            End Set
        End Property

        Private _MDITEMNAME as String
        <XmlElementAttribute("MDITEMNAME", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property MDITEMNAME as String
            Get
                Return _MDITEMNAME
            End Get
            Set
                _MDITEMNAME = value
            End Set
        End Property

        ''' <summary>
        ''' VERSION is text, so XmlSerializer keeps it exactly as given, and no comparison or
        ''' parsing happens here.
        ''' </summary>
        Private _VERSION as String
        <XmlElementAttribute("VERSION", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VERSION as String
            Get
                Return _VERSION
            End Get
            Set
                _VERSION = value
            End Set
        End Property

        Private _PARAMNAME as String
        <XmlElementAttribute("PARAMNAME", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property PARAMNAME as String
            Get
                Return _PARAMNAME
            End Get
            Set
                _PARAMNAME = value
            End Set
        End Property

        ''' <summary>
        ''' MANDATORY is a string, not a Boolean. Any test of it has to compare the raw text, and an
        ''' absent element yields Nothing rather than False.
        ''' </summary>
        Private _MANDATORY as String
        <XmlElementAttribute("MANDATORY", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property MANDATORY as String
            Get
                Return _MANDATORY
            End Get
            Set
                _MANDATORY = value
            End Set
        End Property

        ''' <summary>
        ''' DISPLAYORDER is the only Integer. It defaults to 0, is always emitted by XmlSerializer,
        ''' and a missing element therefore cannot be told apart from an explicit 0. Nothing here
        ''' sorts by it or keeps it unique.
        ''' </summary>
        Private _DISPLAYORDER as Integer
        <XmlElementAttribute("DISPLAYORDER", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DISPLAYORDER as Integer
            Get
                Return _DISPLAYORDER
            End Get
            Set
                _DISPLAYORDER = value
            End Set
        End Property

        Private _PARAMTYPE as String
        <XmlElementAttribute("PARAMTYPE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property PARAMTYPE as String
            Get
                Return _PARAMTYPE
            End Get
            Set
                _PARAMTYPE = value
            End Set
        End Property

        Private _PARAMCAT as String
        <XmlElementAttribute("PARAMCAT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property PARAMCAT as String
            Get
                Return _PARAMCAT
            End Get
            Set
                _PARAMCAT = value
            End Set
        End Property

        ''' <summary>
        ''' CHR_MAX_LEN is stored and serialized as text, unlike DISPLAYORDER. No length limit is
        ''' applied to VALUE or any other field here, so it must be parsed before use as a number.
        ''' </summary>
        Private _CHR_MAX_LEN as String
        <XmlElementAttribute("CHR_MAX_LEN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CHR_MAX_LEN as String
            Get
                Return _CHR_MAX_LEN
            End Get
            Set
                _CHR_MAX_LEN = value
            End Set
        End Property

        ''' <summary>
        ''' F4TYPE, F4DOMAIN and F1HELP are independent strings. Setting one neither fills nor
        ''' clears the others.
        ''' </summary>
        Private _F4TYPE as String
        <XmlElementAttribute("F4TYPE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property F4TYPE as String
            Get
                Return _F4TYPE
            End Get
            Set
                _F4TYPE = value
            End Set
        End Property

        Private _F4DOMAIN as String
        <XmlElementAttribute("F4DOMAIN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property F4DOMAIN as String
            Get
                Return _F4DOMAIN
            End Get
            Set
                _F4DOMAIN = value
            End Set
        End Property

        Private _F1HELP as String
        <XmlElementAttribute("F1HELP", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property F1HELP as String
            Get
                Return _F1HELP
            End Get
            Set
                _F1HELP = value
            End Set
        End Property

        Private _OD_TYPE as String
        <XmlElementAttribute("OD_TYPE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OD_TYPE as String
            Get
                Return _OD_TYPE
            End Get
            Set
                _OD_TYPE = value
            End Set
        End Property

        Private _NOROOT as String
        <XmlElementAttribute("NOROOT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NOROOT as String
            Get
                Return _NOROOT
            End Get
            Set
                _NOROOT = value
            End Set
        End Property

        ''' <summary>
        ''' In the Set block, value is the implicit setter parameter, which shadows this property's
        ''' own name in case-insensitive VB. The assignment stores the new value instead of reading
        ''' the property.
        ''' </summary>
        Private _VALUE as String
        <XmlElementAttribute("VALUE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VALUE as String
            Get
                Return _VALUE
            End Get
            Set
                _VALUE = value
            End Set
        End Property

        ''' <summary>
        ''' GROUPNAME is plain text, and no grouping of rows takes place in this class.
        ''' </summary>
        Private _GROUPNAME as String
        <XmlElementAttribute("GROUPNAME", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property GROUPNAME as String
            Get
                Return _GROUPNAME
            End Get
            Set
                _GROUPNAME = value
            End Set
        End Property

        ''' <summary>
        ''' CAPTION and DESCRIPTION are separate fields. Neither falls back to the other or to
        ''' PARAMNAME when left as Nothing.
        ''' </summary>
        Private _CAPTION as String
        <XmlElementAttribute("CAPTION", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CAPTION as String
            Get
                Return _CAPTION
            End Get
            Set
                _CAPTION = value
            End Set
        End Property

        Private _DESCRIPTION as String
        <XmlElementAttribute("DESCRIPTION", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DESCRIPTION as String
            Get
                Return _DESCRIPTION
            End Get
            Set
                _DESCRIPTION = value
            End Set
        End Property


    End class

End Namespace
