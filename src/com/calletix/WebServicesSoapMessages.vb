Option Strict Off
Option Explicit On

Namespace com.calletix

    ' The request and response messages of WebServicesSoap. Each is wrapped in an element named after
    ' its operation in the contract's namespace; nothing in the program reads or writes a member of them,
    ' so they hold none.

    <System.ServiceModel.MessageContractAttribute(WrapperName:="VersionCheck", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class VersionCheckRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="VersionCheckResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class VersionCheckResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="KeyCheckV3", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class KeyCheckV3Request
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="KeyCheckV3Response", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class KeyCheckV3Response
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="ActivateLicenseV3", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class ActivateLicenseV3Request
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="ActivateLicenseV3Response", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class ActivateLicenseV3Response
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="ActivateLicenseConfirmV3", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class ActivateLicenseConfirmV3Request
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="ActivateLicenseConfirmV3Response", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class ActivateLicenseConfirmV3Response
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="DeActivateLicenseV3", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class DeActivateLicenseV3Request
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="DeActivateLicenseV3Response", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class DeActivateLicenseV3Response
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionTestV3", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class ConnectionTestV3Request
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionTestV3Response", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class ConnectionTestV3Response
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="CheckKey", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class CheckKeyRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="CheckKeyResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class CheckKeyResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_IsEmailValid", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_IsEmailValidRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_IsEmailValidResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_IsEmailValidResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_IsLoginValid", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_IsLoginValidRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_IsLoginValidResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_IsLoginValidResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_GetAccountExpDate", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_GetAccountExpDateRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_GetAccountExpDateResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_GetAccountExpDateResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_IsAccountExpired", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_IsAccountExpiredRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_IsAccountExpiredResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_IsAccountExpiredResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_GetAccountName", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_GetAccountNameRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_GetAccountNameResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_GetAccountNameResponse
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_SetAccountName", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_SetAccountNameRequest
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="SL_SetAccountNameResponse", WrapperNamespace:="http://www.Calletix.com/webservices", IsWrapped:=True)>  _
    Public Class SL_SetAccountNameResponse
    End Class

End Namespace
