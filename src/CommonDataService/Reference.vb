' Defines two data-contract classes that carry values across a serialization boundary: a wrapper
' around a string-keyed dictionary, and a record of code page fields. Each class keeps its values
' in private backing fields and exposes them as properties marked as required data members. A
' setter raises PropertyChanged only when it receives a different value. Reference-typed
' properties compare values by reference identity and value-typed ones by Equals. Each class also
' holds an ExtensionDataObject so that serialized members it does not declare survive a
' read-and-write round trip.
Option Strict On
Option Explicit On


Namespace CommonDataService
    
    ''' <summary>
    ''' The contract name and namespace in the attribute, not the class name, decide which
    ''' serialized element the DataContractSerializer maps onto this type, so they must match what
    ''' the other side writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SerializeableCollection", [Namespace]:="http://schemas.datacontract.org/2004/07/Crossroads.Framework.Network"),  _
     System.SerializableAttribute()>  _
    Public Class SerializeableCollection
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this out of plain field-based serialization; the data contract
        ''' serializer fills it through ExtensionData with unknown incoming members and writes them
        ''' back out.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds Nothing until assigned. The dictionary is kept by reference, so adding or removing
        ''' entries changes it in place and raises no PropertyChanged.
        ''' </summary>
        Private CollectionField As System.Collections.Generic.Dictionary(Of String, String)
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization throw a SerializationException when the incoming data
        ''' lacks this member, rather than leaving the property Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Collection() As System.Collections.Generic.Dictionary(Of String, String)
            Get
                Return Me.CollectionField
            End Get
            Set
                ' Compares identity, not content: assigning a new dictionary with the same entries
                ' still raises the event, while reassigning the current instance raises nothing.
                If (Object.ReferenceEquals(Me.CollectionField, value) <> true) Then
                    Me.CollectionField = value
                    Me.RaisePropertyChanged("Collection")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter, after the field has been updated; with no
        ''' subscribers RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''  Object that contains the CodePage information.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CodePageDataItem", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Globalization"),  _
     System.SerializableAttribute()>  _
    Public Class CodePageDataItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from field-based serialization like the one in the class above; it carries
        ''' unrecognised members between reads and writes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private m_bodyNameField As String
        
        Private m_dataIndexField As Integer
        
        ''' <summary>
        ''' Unsigned, so only values from 0 upward fit; a negative source value cannot be assigned
        ''' here under Option Strict without an explicit conversion.
        ''' </summary>
        Private m_flagsField As UInteger
        
        Private m_headerNameField As String
        
        Private m_uiFamilyCodePageField As Integer
        
        Private m_webNameField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property m_bodyName() As String
            Get
                Return Me.m_bodyNameField
            End Get
            Set
                ' String comparison here is by instance, so an equal string held in a different
                ' object may still count as a change and raise the event.
                If (Object.ReferenceEquals(Me.m_bodyNameField, value) <> true) Then
                    Me.m_bodyNameField = value
                    Me.RaisePropertyChanged("m_bodyName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property m_dataIndex() As Integer
            Get
                Return Me.m_dataIndexField
            End Get
            Set
                ' Integer Equals compares values: if the field already holds 5, assigning 5 again
                ' skips both the store and the event.
                If (Me.m_dataIndexField.Equals(value) <> true) Then
                    Me.m_dataIndexField = value
                    Me.RaisePropertyChanged("m_dataIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property m_flags() As UInteger
            Get
                Return Me.m_flagsField
            End Get
            Set
                ' Same value comparison as the other numeric setters, applied to the unsigned
                ' field.
                If (Me.m_flagsField.Equals(value) <> true) Then
                    Me.m_flagsField = value
                    Me.RaisePropertyChanged("m_flags")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property m_headerName() As String
            Get
                Return Me.m_headerNameField
            End Get
            Set
                ' Uses the same reference check as m_bodyName, with the same effect on equal but
                ' distinct string instances.
                If (Object.ReferenceEquals(Me.m_headerNameField, value) <> true) Then
                    Me.m_headerNameField = value
                    Me.RaisePropertyChanged("m_headerName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property m_uiFamilyCodePage() As Integer
            Get
                Return Me.m_uiFamilyCodePageField
            End Get
            Set
                ' Value comparison on an Integer, as in m_dataIndex.
                If (Me.m_uiFamilyCodePageField.Equals(value) <> true) Then
                    Me.m_uiFamilyCodePageField = value
                    Me.RaisePropertyChanged("m_uiFamilyCodePage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property m_webName() As String
            Get
                Return Me.m_webNameField
            End Get
            Set
                ' Reference check on the string, as for the other string properties.
                If (Object.ReferenceEquals(Me.m_webNameField, value) <> true) Then
                    Me.m_webNameField = value
                    Me.RaisePropertyChanged("m_webName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The property name passed in must match the declared property name exactly for binding
        ''' clients to refresh the right value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
