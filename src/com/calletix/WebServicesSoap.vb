Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace com.calletix
    
    ''' <summary>
    ''' Declares the WCF service contract the tool uses to call the remote SOAP service. Each method
    ''' is one operation, selected by its Action URI under the contract namespace, and takes one
    ''' request message object and returns one response message object. ConfigurationName links the
    ''' contract to the endpoint entry of that name in the application configuration, which supplies
    ''' the address and binding. The contract enforces no order of calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="com.calletix.WebServicesSoap", Namespace:="http://www.Calletix.com/webservices")>  _
    Public Interface WebServicesSoap
        
        ''' <summary>
        ''' The Action string is sent as the SOAP action header and must match the server's
        ''' operation exactly. ReplyAction "*" lets WCF accept the reply whatever action it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/VersionCheck", ReplyAction:="*")>  _
        Function VersionCheck(ByVal request As VersionCheckRequest) As VersionCheckResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/KeyCheckV3", ReplyAction:="*")>  _
        Function KeyCheckV3(ByVal request As KeyCheckV3Request) As KeyCheckV3Response
        
        ''' <summary>
        ''' ActivateLicenseV3 and ActivateLicenseConfirmV3 are independent operations with their own
        ''' messages, and nothing in the contract ties one to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/ActivateLicenseV3", ReplyAction:="*")>  _
        Function ActivateLicenseV3(ByVal request As ActivateLicenseV3Request) As ActivateLicenseV3Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/ActivateLicenseConfirmV3", ReplyAction:="*")>  _
        Function ActivateLicenseConfirmV3(ByVal request As ActivateLicenseConfirmV3Request) As ActivateLicenseConfirmV3Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/DeActivateLicenseV3", ReplyAction:="*")>  _
        Function DeActivateLicenseV3(ByVal request As DeActivateLicenseV3Request) As DeActivateLicenseV3Response
        
        ''' <summary>
        ''' Every operation here is synchronous, so the call blocks until the reply arrives or the
        ''' binding's timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/ConnectionTestV3", ReplyAction:="*")>  _
        Function ConnectionTestV3(ByVal request As ConnectionTestV3Request) As ConnectionTestV3Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/CheckKey", ReplyAction:="*")>  _
        Function CheckKey(ByVal request As CheckKeyRequest) As CheckKeyResponse
        
        ''' <summary>
        ''' The SL_ operations share this contract, and so the same configured endpoint, with the
        ''' licence operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/SL_IsEmailValid", ReplyAction:="*")>  _
        Function SL_IsEmailValid(ByVal request As SL_IsEmailValidRequest) As SL_IsEmailValidResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/SL_IsLoginValid", ReplyAction:="*")>  _
        Function SL_IsLoginValid(ByVal request As SL_IsLoginValidRequest) As SL_IsLoginValidResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/SL_GetAccountExpDate", ReplyAction:="*")>  _
        Function SL_GetAccountExpDate(ByVal request As SL_GetAccountExpDateRequest) As SL_GetAccountExpDateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/SL_IsAccountExpired", ReplyAction:="*")>  _
        Function SL_IsAccountExpired(ByVal request As SL_IsAccountExpiredRequest) As SL_IsAccountExpiredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/SL_GetAccountName", ReplyAction:="*")>  _
        Function SL_GetAccountName(ByVal request As SL_GetAccountNameRequest) As SL_GetAccountNameResponse
        
        ''' <summary>
        ''' Any operation added here needs its own Action, because WCF rejects a contract in which
        ''' two operations share one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.Calletix.com/webservices/SL_SetAccountName", ReplyAction:="*")>  _
        Function SL_SetAccountName(ByVal request As SL_SetAccountNameRequest) As SL_SetAccountNameResponse
    End Interface
    
End Namespace
