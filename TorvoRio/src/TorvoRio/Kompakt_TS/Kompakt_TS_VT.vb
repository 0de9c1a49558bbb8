' Defines the data contracts and the client proxy used to talk to a remote service over WCF.
' CompositeType, TS_FRM, TS_INFO and TS_DEVFRM are message bodies: DataContractSerializer reads
' and writes them through their DataMember properties, and each setter raises PropertyChanged only
' when the stored value changes. Service1Client derives from ClientBase and forwards every
' IService1 operation to the base Channel, so each call is a blocking round trip. A caller builds
' or receives these contract objects, passes them through the proxy, and gets back freshly
' deserialized instances.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace TorvoRio.Kompakt_TS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CompositeType", [Namespace]:="http://schemas.datacontract.org/2004/07/BrineZo_TS_Service"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CompositeType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds members found in an incoming message that this contract does not declare, so they
        ''' are written back out when the object is serialized again; NonSerialized keeps it out of
        ''' binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization accept a payload without this field, leaving
        ''' the default False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BoolValueField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StringValueField As String

        ''' <summary>
        ''' Browsable(false) hides the property from design-time property grids; the serializer
        ''' still uses it to keep unknown data across a round trip.
        ''' </summary>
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
        ''' With DataMember on the property, the serializer reads and writes through this getter and
        ''' setter, and the element name is the property name, so renaming the property changes the
        ''' wire contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BoolValue() As Boolean
            Get
                Return Me.BoolValueField
            End Get
            Set
                ' Boolean is compared by value: setting True twice raises the event only on the
                ' first assignment.
                If (Me.BoolValueField = value) Then
                Else
                    Me.BoolValueField = value
                    ' The literal must match the property name exactly, or listeners bound to
                    ' BoolValue never see the change.
                    Me.RaisePropertyChanged("BoolValue")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StringValue() As String
            Get
                Return Me.StringValueField
            End Get
            Set
                ' Strings are compared by reference, not content: assigning a different String
                ' instance holding the same text "abc" still raises the event, while assigning
                ' Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.StringValueField, value) = true) Then
                Else
                    Me.StringValueField = value
                    Me.RaisePropertyChanged("StringValue")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here are told the name of each property whose setter actually changed
        ''' the stored value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TS_FRM", [Namespace]:="http://schemas.datacontract.org/2004/07/BrineZo_TS_Service.Kompakt_TS_VT"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TS_FRM
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Integer member; when absent from a binary payload it stays 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Dev_YapField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DevirKodField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private F_UNVANField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Firma_NoField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Ran_NumField As String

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
        ''' Only Dev_Yap in this contract is numeric; the string members below compare by reference
        ''' instead.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Dev_Yap() As Integer
            Get
                Return Me.Dev_YapField
            End Get
            Set
                ' Integer.Equals compares values, so 5 followed by 5 raises one notification, not
                ' two.
                If (Me.Dev_YapField.Equals(value) = true) Then
                Else
                    Me.Dev_YapField = value
                    Me.RaisePropertyChanged("Dev_Yap")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DevirKod() As String
            Get
                Return Me.DevirKodField
            End Get
            Set
                ' Same reference test as StringValue: equal text held in a new String instance
                ' still counts as a change.
                If (Object.ReferenceEquals(Me.DevirKodField, value) = true) Then
                Else
                    Me.DevirKodField = value
                    Me.RaisePropertyChanged("DevirKod")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property F_UNVAN() As String
            Get
                Return Me.F_UNVANField
            End Get
            Set
                If (Object.ReferenceEquals(Me.F_UNVANField, value) = true) Then
                Else
                    Me.F_UNVANField = value
                    Me.RaisePropertyChanged("F_UNVAN")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Firma_No() As String
            Get
                Return Me.Firma_NoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Firma_NoField, value) = true) Then
                Else
                    Me.Firma_NoField = value
                    Me.RaisePropertyChanged("Firma_No")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ran_Num() As String
            Get
                Return Me.Ran_NumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Ran_NumField, value) = true) Then
                Else
                    Me.Ran_NumField = value
                    Me.RaisePropertyChanged("Ran_Num")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TS_INFO", [Namespace]:="http://schemas.datacontract.org/2004/07/BrineZo_TS_Service.Kompakt_TS_VT"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TS_INFO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' The three string members of TS_INFO are filled by the service and reach the caller as
        ''' the result of SurumBilgiAl.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KHS_SRMField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KTS_SRMField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VT_SRMField As String

        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KHS_SRM() As String
            Get
                Return Me.KHS_SRMField
            End Get
            Set
                ' Reference comparison again, so a freshly deserialized string always differs from
                ' the previous instance and raises the event.
                If (Object.ReferenceEquals(Me.KHS_SRMField, value) = true) Then
                Else
                    Me.KHS_SRMField = value
                    Me.RaisePropertyChanged("KHS_SRM")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KTS_SRM() As String
            Get
                Return Me.KTS_SRMField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KTS_SRMField, value) = true) Then
                Else
                    Me.KTS_SRMField = value
                    Me.RaisePropertyChanged("KTS_SRM")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VT_SRM() As String
            Get
                Return Me.VT_SRMField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VT_SRMField, value) = true) Then
                Else
                    Me.VT_SRMField = value
                    Me.RaisePropertyChanged("VT_SRM")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TS_DEVFRM", [Namespace]:="http://schemas.datacontract.org/2004/07/BrineZo_TS_Service.Kompakt_TS_VT"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TS_DEVFRM
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' TS_DEVFRM is both the argument and the result of FirmaDevirAl; its firm number member is
        ''' FirmaNo, while TS_FRM uses Firma_No, and both spellings are wire names that must stay as
        ''' they are.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Dev_Akf_YilField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Dev_KodField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaNoField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Ran_Dev_NumField As String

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
        ''' Dev_Akf_Yil is carried as a String, not a number, so no numeric range is enforced on
        ''' this side.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Dev_Akf_Yil() As String
            Get
                Return Me.Dev_Akf_YilField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Dev_Akf_YilField, value) = true) Then
                Else
                    Me.Dev_Akf_YilField = value
                    Me.RaisePropertyChanged("Dev_Akf_Yil")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Dev_Kod() As String
            Get
                Return Me.Dev_KodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Dev_KodField, value) = true) Then
                Else
                    Me.Dev_KodField = value
                    Me.RaisePropertyChanged("Dev_Kod")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaNo() As String
            Get
                Return Me.FirmaNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaNoField, value) = true) Then
                Else
                    Me.FirmaNoField = value
                    Me.RaisePropertyChanged("FirmaNo")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ran_Dev_Num() As String
            Get
                Return Me.Ran_Dev_NumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Ran_Dev_NumField, value) = true) Then
                Else
                    Me.Ran_Dev_NumField = value
                    Me.RaisePropertyChanged("Ran_Dev_Num")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class Service1Client
        Inherits System.ServiceModel.ClientBase(Of TorvoRio.Kompakt_TS.IService1)
        Implements TorvoRio.Kompakt_TS.IService1
        
        ''' <summary>
        ''' Reads the endpoint for IService1 from the application configuration; the channel is
        ''' created and opened on the first operation call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one named endpoint section from configuration, for when more than one is defined
        ''' for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour from the named section but replaces its address with this
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration, so the binding and address given here
        ''' are the whole setup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each operation forwards its arguments unchanged to Channel and returns whatever the
        ''' service sends back; communication errors surface as exceptions, and a client whose
        ''' channel has faulted cannot be reused and must be replaced.
        ''' </summary>
        Public Function GetData(ByVal value As Integer) As String Implements TorvoRio.Kompakt_TS.IService1.GetData
            Return MyBase.Channel.GetData(value)
        End Function
        
        Public Function GetDataUsingDataContract(ByVal composite As TorvoRio.Kompakt_TS.CompositeType) As TorvoRio.Kompakt_TS.CompositeType Implements TorvoRio.Kompakt_TS.IService1.GetDataUsingDataContract
            ' The returned CompositeType is a new deserialized instance; the composite passed in
            ' is not modified by the call.
            Return MyBase.Channel.GetDataUsingDataContract(composite)
        End Function
        
        Public Function AktifGonder(ByVal F_NO As String, ByVal Sn_Ac_Tr As String, ByVal Sn_Gunc_Tr As String, ByVal Klnm_Srm As String, ByVal ProgramTur As Short) As Integer Implements TorvoRio.Kompakt_TS.IService1.AktifGonder
            ' The Integer result comes straight from the service and is not interpreted here;
            ' ProgramTur travels as a Short.
            Return MyBase.Channel.AktifGonder(F_NO, Sn_Ac_Tr, Sn_Gunc_Tr, Klnm_Srm, ProgramTur)
        End Function
        
        Public Function BildirimGonder(ByVal F_NO As String, ByVal Hatami_Onerimi As Byte, ByVal GeriDonusIstiyormu As Byte, ByVal BildirimTarih As String, ByVal BildirimAciklama As String) As Integer Implements TorvoRio.Kompakt_TS.IService1.BildirimGonder
            ' Hatami_Onerimi and GeriDonusIstiyormu are sent as Byte values and BildirimTarih as a
            ' String, with no checks on this side.
            Return MyBase.Channel.BildirimGonder(F_NO, Hatami_Onerimi, GeriDonusIstiyormu, BildirimTarih, BildirimAciklama)
        End Function
        
        Public Function FirmaKayitEkle(ByVal F_NO As String, ByVal F_UNVAN As String, ByVal F_YETKI As String, ByVal F_TELEFON As String, ByVal F_ADRES As String, ByVal F_SEHIR As String, ByVal FreeKull As Byte, ByVal YilDest As Byte, ByVal Dest_Kayit_Tarih As String, ByVal Devir_Yapildimi As Byte, ByVal DevirKod As String, ByVal AktifYil As String, ByVal Kayit_Tarih As String, ByVal YENIKAYIT As Boolean) As Integer Implements TorvoRio.Kompakt_TS.IService1.FirmaKayitEkle
            ' All fourteen arguments are forwarded by position, and most are Strings, so swapping
            ' two of them still compiles but sends the wrong values; the parameter order must
            ' match the contract exactly.
            Return MyBase.Channel.FirmaKayitEkle(F_NO, F_UNVAN, F_YETKI, F_TELEFON, F_ADRES, F_SEHIR, FreeKull, YilDest, Dest_Kayit_Tarih, Devir_Yapildimi, DevirKod, AktifYil, Kayit_Tarih, YENIKAYIT)
        End Function
        
        Public Function FirmaBilgiAl(ByVal F_NO As TorvoRio.Kompakt_TS.TS_FRM) As TorvoRio.Kompakt_TS.TS_FRM Implements TorvoRio.Kompakt_TS.IService1.FirmaBilgiAl
            ' Sends a whole TS_FRM and returns a separate TS_FRM; callers must read the returned
            ' object, since the argument is not updated in place.
            Return MyBase.Channel.FirmaBilgiAl(F_NO)
        End Function
        
        Public Function FirmaDevirGonder(ByVal F_NO As String, ByVal DEVIR_ANHTR As String, ByVal Devir_Trh As String, ByVal DEV_KOD As String, ByVal Devredilen_Yil As String) As Byte Implements TorvoRio.Kompakt_TS.IService1.FirmaDevirGonder
            ' Unlike the other firm operations, this one returns a Byte.
            Return MyBase.Channel.FirmaDevirGonder(F_NO, DEVIR_ANHTR, Devir_Trh, DEV_KOD, Devredilen_Yil)
        End Function
        
        Public Function SurumBilgiAl() As TorvoRio.Kompakt_TS.TS_INFO Implements TorvoRio.Kompakt_TS.IService1.SurumBilgiAl
            ' Takes no arguments; the TS_INFO it returns carries only string members.
            Return MyBase.Channel.SurumBilgiAl
        End Function
        
        Public Function FirmaDevirAl(ByVal F_NO As TorvoRio.Kompakt_TS.TS_DEVFRM) As TorvoRio.Kompakt_TS.TS_DEVFRM Implements TorvoRio.Kompakt_TS.IService1.FirmaDevirAl
            ' Same shape as FirmaBilgiAl: a TS_DEVFRM goes out and a new TS_DEVFRM comes back,
            ' leaving the argument untouched.
            Return MyBase.Channel.FirmaDevirAl(F_NO)
        End Function
    End Class
    
End Namespace
