Namespace wsLanbeto

    ''' <summary>
    ''' Client of the web service wsLanbeto.asmx. The program holds one (ModGlobal.ws_lanbeto) but
    ''' calls none of its methods, so none are declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsLanbeToSoap", [Namespace]:="http://tempuri.org/")> _
    Partial Public Class wsLanbeTo
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    End Class
End Namespace
