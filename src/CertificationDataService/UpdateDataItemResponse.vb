Option Strict On
Option Explicit On


Namespace CertificationDataService
    
    ''' <summary>
    ''' The reply message of UpdateDataItem, wrapped in a UpdateDataItemResponse element in the contract's
    ''' namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateDataItemResponse", WrapperNamespace:="www.fns.usda.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class UpdateDataItemResponse
    End Class
End Namespace
