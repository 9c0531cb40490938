Namespace wsLanbeto

    ''' <summary>
    ''' Client of the web service wsLanbeto.asmx. The program holds one (ModGlobal.ws_lanbeto) and
    ''' calls only EstaActivo, from ValidaServicioLanbeto, so only that method is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsLanbeToSoap", [Namespace]:="http://tempuri.org/")> _
    Partial Public Class wsLanbeTo
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/")> _
        Public Function EstaActivo() As Boolean
            Return CType(Me.Invoke("EstaActivo", New Object() {})(0), Boolean)
        End Function
    End Class
End Namespace
