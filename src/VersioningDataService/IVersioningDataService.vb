' Declares the client-side WCF service contract for a versioning service, with operations that
' return state database versions, per-key SQL script arrays, a release source path, an application
' version string and a connectivity check result. Each operation is bound to a SOAP Action and
' ReplyAction URI under the contract namespace.
Option Strict On
Option Explicit On


Namespace VersioningDataService
    
    ''' <summary>
    ''' ConfigurationName must match the contract name in the client endpoint configuration, and
    ''' Namespace sets the XML namespace of the messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="VersioningDataService.IVersioningDataService")>  _
    Public Interface IVersioningDataService
        
        ''' <summary>
        ''' The split strings join into one URI, here ending in "GetStateDatabaseVersionResponse";
        ''' both URIs must match the service's exactly, or calls fail to dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateDatabaseVersion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateDatabaseVersionRespon"& _ 
            "se")>  _
        Function GetStateDatabaseVersion() As System.Collections.Generic.Dictionary(Of Integer, String)
        
        ''' <summary>
        ''' The Action URIs contain the method name exactly as spelled, so renaming this method also
        ''' requires changing both URIs to keep them matching the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/OfflineCanConnnect", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/OfflineCanConnnectRespon"& _ 
            "se")>  _
        Function OfflineCanConnnect() As String
        
        ''' <summary>
        ''' Even the Action URI is split mid-word, so edit the joined value, not the fragments
        ''' separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetCrossroadsReleaseSourcePa"& _ 
            "th", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetCrossroadsReleaseSourcePathRes"& _ 
            "ponse")>  _
        Function GetCrossroadsReleaseSourcePath() As String
        
        ''' <summary>
        ''' Each integer key maps to an array of strings, and the whole dictionary is serialized in
        ''' the SOAP reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateDatabaseSqlScripts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateDatabaseSqlScriptsR"& _ 
            "esponse")>  _
        Function GetStateDatabaseSqlScripts() As System.Collections.Generic.Dictionary(Of Integer, String())
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateApplicationVersion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVersioningDataService/GetStateApplicationVers"& _ 
            "ionResponse")>  _
        Function GetStateApplicationVersion() As String
    End Interface
End Namespace
