Option Strict On
Option Explicit On


Namespace CertificationDataService
    
    ''' <summary>
    ''' The request message of UpdateDataItem, wrapped in a UpdateDataItem element in the contract's
    ''' namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateDataItem", WrapperNamespace:="www.fns.usda.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class UpdateDataItemRequest
    End Class
End Namespace
