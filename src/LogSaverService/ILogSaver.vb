' Declares the WCF contract through which a client passes a single Object to the remote Save
' operation.
Option Strict On
Option Explicit On


Namespace LogSaverService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="LogSaverService.ILogSaver")>  _
    Public Interface ILogSaver
        
        ''' <summary>
        ''' This is not marked one-way, so the call waits until the service replies or faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILogSaver/Save", ReplyAction:="http://tempuri.org/ILogSaver/SaveResponse"),  _
         Crossroads.Framework.Attributes.NetDataContractAttribute()>  _
        Sub Save(ByVal Log As Object)
    End Interface
End Namespace
