' Wrapped message contract with a single Boolean body member, serialized inside a
' FileOperationResult wrapper element.
Option Strict On
Option Explicit On


Namespace CrossroadsFileService

    ''' <summary>
    ''' What Delete reports: whether the stored file was removed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FileOperationResult", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class FileOperationResult

        ''' <summary>
        ''' Order 0 puts Success first in the wrapper, and it is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public Success As Boolean

    End Class
End Namespace
