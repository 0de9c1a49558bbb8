' Defines the WCF service contract that a client proxy uses to call the remote service, with each
' method a request-reply operation matched by its Action and ReplyAction strings. Four operations
' take flat String, Byte, Short or Boolean arguments and return an Integer or Byte. FirmaBilgiAl,
' FirmaDevirAl and SurumBilgiAl instead exchange the TS_FRM, TS_DEVFRM and TS_INFO types. Every
' method returns its result directly, so each call blocks the caller until the reply arrives or
' the binding gives up.
Option Strict On
Option Explicit On

Namespace TorvoRio.Kompakt_TS
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in the configuration must
    ''' reference for a proxy of this interface to be built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="Kompakt_TS.IService1")>  _
    Public Interface IService1
        
        ''' <summary>
        ''' Action and ReplyAction must match the service's strings exactly, or the request cannot
        ''' be routed to the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/GetData", ReplyAction:="http://tempuri.org/IService1/GetDataResponse")>  _
        Function GetData(ByVal value As Integer) As String
        
        ''' <summary>
        ''' CompositeType travels in both directions, so it must serialize the same way on client
        ''' and service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/GetDataUsingDataContract", ReplyAction:="http://tempuri.org/IService1/GetDataUsingDataContractResponse")>  _
        Function GetDataUsingDataContract(ByVal composite As CompositeType) As CompositeType
        
        ''' <summary>
        ''' ProgramTur is passed as a Short, the only 16-bit integer parameter in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/AktifGonder", ReplyAction:="http://tempuri.org/IService1/AktifGonderResponse")>  _
        Function AktifGonder(ByVal F_NO As String, ByVal Sn_Ac_Tr As String, ByVal Sn_Gunc_Tr As String, ByVal Klnm_Srm As String, ByVal ProgramTur As Short) As Integer
        
        ''' <summary>
        ''' Hatami_Onerimi and GeriDonusIstiyormu go over the wire as Byte values, not Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/BildirimGonder", ReplyAction:="http://tempuri.org/IService1/BildirimGonderResponse")>  _
        Function BildirimGonder(ByVal F_NO As String, ByVal Hatami_Onerimi As Byte, ByVal GeriDonusIstiyormu As Byte, ByVal BildirimTarih As String, ByVal BildirimAciklama As String) As Integer
        
        ''' <summary>
        ''' Takes fourteen arguments, all String or Byte except YENIKAYIT, which is the only
        ''' Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/FirmaKayitEkle", ReplyAction:="http://tempuri.org/IService1/FirmaKayitEkleResponse")>  _
        Function FirmaKayitEkle(ByVal F_NO As String, ByVal F_UNVAN As String, ByVal F_YETKI As String, ByVal F_TELEFON As String, ByVal F_ADRES As String, ByVal F_SEHIR As String, ByVal FreeKull As Byte, ByVal YilDest As Byte, ByVal Dest_Kayit_Tarih As String, ByVal Devir_Yapildimi As Byte, ByVal DevirKod As String, ByVal AktifYil As String, ByVal Kayit_Tarih As String, ByVal YENIKAYIT As Boolean) As Integer
        
        ''' <summary>
        ''' Sends a TS_FRM and receives one back, so both directions depend on the same data
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/FirmaBilgiAl", ReplyAction:="http://tempuri.org/IService1/FirmaBilgiAlResponse")>  _
        Function FirmaBilgiAl(ByVal F_NO As Kompakt_TS.TS_FRM) As Kompakt_TS.TS_FRM
        
        ''' <summary>
        ''' Returns a Byte, unlike the other flat-argument operations, which return an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/FirmaDevirGonder", ReplyAction:="http://tempuri.org/IService1/FirmaDevirGonderResponse")>  _
        Function FirmaDevirGonder(ByVal F_NO As String, ByVal DEVIR_ANHTR As String, ByVal Devir_Trh As String, ByVal DEV_KOD As String, ByVal Devredilen_Yil As String) As Byte
        
        ''' <summary>
        ''' Takes no arguments, and its reply is deserialized into a TS_INFO.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/SurumBilgiAl", ReplyAction:="http://tempuri.org/IService1/SurumBilgiAlResponse")>  _
        Function SurumBilgiAl() As Kompakt_TS.TS_INFO
        
        ''' <summary>
        ''' Exchanges a TS_DEVFRM in both directions, in the same way that FirmaBilgiAl exchanges a
        ''' TS_FRM.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/FirmaDevirAl", ReplyAction:="http://tempuri.org/IService1/FirmaDevirAlResponse")>  _
        Function FirmaDevirAl(ByVal F_NO As Kompakt_TS.TS_DEVFRM) As Kompakt_TS.TS_DEVFRM
    End Interface
End Namespace
