' Declares a WCF service contract for clinic checkout and check-in, connection probing, agency
' lookup, checkout listing and table-size queries. Callers reach the service through a channel or
' proxy built on this interface. Each operation is a blocking request-reply call, and its SOAP
' Action and ReplyAction strings must match the ones the service expects.
Option Strict On
Option Explicit On


Namespace DataSyncDataService
    
    ''' <summary>
    ''' Because Namespace is set on the contract, message element names are qualified by it, and the
    ''' explicit Action strings below repeat it as their prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="DataSyncDataService.IDataSyncDataService")>  _
    Public Interface IDataSyncDataService
        
        ''' <summary>
        ''' Looks up a single clinic by its integer ID and returns a DataSyncCheckOutInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetCheckOutInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetCheckOutInfoResponse")>  _
        Function GetCheckOutInfo(ByVal ClinicID As Integer) As DataSyncCheckOutInfo
        
        ''' <summary>
        ''' Returns nothing but is still two-way because IsOneWay is not set, so the caller waits
        ''' for the reply or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CheckOutClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CheckOutClinicsResponse")>  _
        Sub CheckOutClinics(ByVal MachineName As String, ByVal AppUserID As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Takes the same machine name, user ID and clinic ID list shape as CheckOutClinics, and
        ''' likewise blocks until the service replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CheckInClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CheckInClinicResponse")>  _
        Sub CheckInClinic(ByVal n_MachineName As String, ByVal n_AppUserID As Integer, ByVal n_ClinicIDs As System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Takes no arguments, so it can be called before any clinic, user or machine is known.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CanConnect", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CanConnectResponse")>  _
        Function CanConnect() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetLocalAgencyIDOfClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetLocalAgencyIDOfClinicResponse")>  _
        Function GetLocalAgencyIDOfClinic(ByVal ClinicID As Integer) As Integer
        
        ''' <summary>
        ''' Returns Checkout model objects of the same type that ForceCheckIn accepts, so a list
        ''' from one can be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetAllCheckOuts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetAllCheckOutsResponse")>  _
        Function GetAllCheckOuts(ByVal machineName As String) As System.Collections.Generic.List(Of Crossroads.Model.Checkout)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/ForceCheckIn", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/ForceCheckInResponse")>  _
        Function ForceCheckIn(ByVal checouts As System.Collections.Generic.List(Of Crossroads.Model.Checkout)) As Boolean
        
        ''' <summary>
        ''' The action strings are split across lines with &amp; and _ continuation, but the joined
        ''' value is one unbroken string, so an edit must keep the pieces joined exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CheckIfMachineWasForceChecke"& _ 
            "dIn", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/CheckIfMachineWasForceChecke"& _ 
            "dInResponse")>  _
        Function CheckIfMachineWasForceCheckedIn(ByVal machineName As String) As Boolean
        
        ''' <summary>
        ''' The Dictionary crosses the wire as a key-value collection with string keys and integer
        ''' values, and its order is not guaranteed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetAllTableMaxRowSize", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetAllTableMaxRowSizeResponse")>  _
        Function GetAllTableMaxRowSize() As System.Collections.Generic.Dictionary(Of String, Integer)
        
        ''' <summary>
        ''' Takes a user ID and returns Clinic objects from the shared model namespace rather than
        ''' types local to this service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetCheckoutableClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDataSyncDataService/GetCheckoutableClinicsResponse")>  _
        Function GetCheckoutableClinics(ByVal userID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
    End Interface
    
End Namespace
