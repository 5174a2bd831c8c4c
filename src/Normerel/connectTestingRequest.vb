' Request message contract for the connectTesting service operation, sent wrapped in an element of
' that name in the given namespace; its constructor only calls the base constructor.
Option Strict On
Option Explicit On


Namespace Normerel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="connectTesting", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Partial Public Class connectTestingRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
