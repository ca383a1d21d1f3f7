Option Strict On
Option Explicit On


Namespace CrossroadsFileService

    ''' <summary>
    ''' Names a file that the service has stored: Upload answers with it, and Download and Delete
    ''' take it to find that file again.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServerFileInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class ServerFileInfo

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public FileName As String

    End Class
End Namespace
