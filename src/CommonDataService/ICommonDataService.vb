' Declares the Windows Communication Foundation service contract through which callers reach a
' remote data service for clinic and local agency monitoring, reference and lookup data, files,
' messages, reports, tasks, alerts, comments and news. Every member is a synchronous request-reply
' operation: a call through a proxy or channel built on this interface serializes the arguments
' into a message stamped with the member's Action, blocks, and unpacks the reply matched by its
' ReplyAction. On this side no operation keeps state for another; related calls are linked only by
' the IDs and model objects one call returns and another accepts. Option Strict and Option
' Explicit make the compiler reject implicit narrowing conversions, late binding and undeclared
' variables here.
Option Strict On
Option Explicit On


Namespace CommonDataService
    
    ''' <summary>
    ''' The Namespace argument sets the XML namespace of the contract's messages and begins every
    ''' Action string below, so it must match the service character for character. ConfigurationName
    ''' is the value an endpoint's contract attribute in the application configuration must carry
    ''' for WCF to attach that endpoint to this interface. No operation declares a FaultContract, so
    ''' a service-side error reaches the caller as an untyped FaultException or a communication
    ''' exception, never as a typed fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="CommonDataService.ICommonDataService")>  _
    Public Interface ICommonDataService
        
        ''' <summary>
        ''' The Action and ReplyAction literals are split with &amp; _ only to keep lines short. WCF
        ''' compares the joined string, which is the namespace, the contract name and the operation
        ''' name, with Response added for the reply. One changed character makes the service answer
        ''' with an action-not-supported fault instead of dispatching. The Integer is serialized
        ''' under its parameter name, underscore included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByLocalAgen"& _ 
            "cyMonitoringID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByLocalAgencyMoni"& _ 
            "toringIDResponse")>  _
        Function GetClinicMonitoringByLocalAgencyMonitoringID(ByVal _LocalAgencyMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring)
        
        ''' <summary>
        ''' The method name ends in ClinicMonitoringToMonitoringFunctionalAreaID, but the single
        ''' argument is serialized as _MonitoringFunctionalAreaID. With the default wrapped message
        ''' format the parameter name becomes the element name, so renaming it here without the same
        ''' change on the service keeps the value from binding to the parameter the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonito"& _ 
            "ringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctional"& _ 
            "AreaID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonitoringFunctio"& _ 
            "nalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaIDResp"& _ 
            "onse")>  _
        Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(ByVal _MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
        
        ''' <summary>
        ''' Only a functional area ID goes out, and one link object comes back, not a list. If
        ''' several links share that ID, the service alone decides which one answers. The two-ID
        ''' operation a few members below narrows the lookup by clinic monitoring as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonito"& _ 
            "ringFunctionalAreaByFunctionalAreaID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonitoringFunctional"& _ 
            "AreaByFunctionalAreaIDResponse")>  _
        Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaID(ByVal _MonitoringFunctionalAreaID As Integer) As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea
        
        ''' <summary>
        ''' The reply is deserialized into a new List on the caller's side. Editing that list or its
        ''' elements changes nothing on the service until the objects are sent back, for example
        ''' through AddOrUpdateClinicMonitoringToMonitoringFunctionalArea.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllMonitoringFunctionalAre"& _ 
            "asByClinicMonitoringID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllMonitoringFunctionalAreasByC"& _ 
            "linicMonitoringIDResponse")>  _
        Function GetAllMonitoringFunctionalAreasByClinicMonitoringID(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea)
        
        ''' <summary>
        ''' The functional area ID comes first and the clinic monitoring ID second. Both are
        ''' Integer, so swapping them still compiles and still sends a valid request, only for the
        ''' wrong pair. The capital L in CLinic is part of the operation name and of both action
        ''' strings, so it must stay exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonito"& _ 
            "ringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonitoringFunctional"& _ 
            "AreaByFunctionalAreaIDAndCLinicMonitoringIDResponse")>  _
        Function GetClinicMonitoringToMonitoringFunctionalAreaByFunctionalAreaIDAndCLinicMonitoringID(ByVal _MonitoringFunctionalAreaID As Integer, ByVal _ClinicMonitoringID As Integer) As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea
        
        ''' <summary>
        ''' Returns the same link element type that
        ''' GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID returns singly
        ''' and RemoveClinicMonitoringFunctionalAreaTasks accepts as a list. Objects read here can
        ''' therefore be passed straight back to that remove operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTasksB"& _ 
            "yClinicMonitoringToMonitoringFunctionalAreaID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTasksB"& _ 
            "yClinicMonitoringToMonitoringFunctionalAreaIDResponse")>  _
        Function GetAllClinicMonitoringTasksByClinicMonitoringToMonitoringFunctionalAreaID(ByVal _ClinicMonitoringToMonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
        
        ''' <summary>
        ''' Unlike the operation above, this one yields ClinicMonitoringTask objects rather than
        ''' link records, and it is keyed by a monitoring functional area ID instead of a
        ''' clinic-monitoring link ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTasksB"& _ 
            "yMonitoringFunctionalAreaID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTasksB"& _ 
            "yMonitoringFunctionalAreaIDResponse")>  _
        Function GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID(ByVal _MonitoringFunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask)
        
        ''' <summary>
        ''' The two Integers name a link and a task within it, and the result reuses the link
        ''' element type. These parameter names have no leading underscore and travel exactly as
        ''' spelled. GetCountOfOpenFollowupTasksForMonitoringTask and
        ''' GetLatestFollowupCompletedDateForClinicMonitoringTask take the same pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTaskFoll"& _ 
            "owUpsForClinicMonitoringTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTaskFoll"& _ 
            "owUpsForClinicMonitoringTaskResponse")>  _
        Function GetAllClinicMonitoringTaskFollowUpsForClinicMonitoringTask(ByVal ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ByVal ClinicMonitoringTaskID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)
        
        ''' <summary>
        ''' Has the same argument and result types as
        ''' GetAllClinicMonitoringTasksByMonitoringFunctionalAreaID, but a different action, so the
        ''' service dispatches the two separately. Nothing in the contract says their results match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicTaskListByFunctionalA"& _ 
            "rea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicTaskListByFunctionalAreaResponse")>  _
        Function GetClinicTaskListByFunctionalArea(ByVal _FunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask)
        
        ''' <summary>
        ''' Sends no arguments, so the whole result arrives in one reply message. A large result is
        ''' bounded by the maximum received message size configured on the endpoint's binding, and
        ''' exceeding it makes the call fail rather than truncate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllLocalAgenciesMonitoring"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllLocalAgenciesMonitoringResponse")>  _
        Function GetAllLocalAgenciesMonitoring() As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyMonitoring)
        
        ''' <summary>
        ''' Returns at most one SWOT object. The reply can carry Nothing, as with any reference
        ''' result, so test for it before reading its members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencySWOTByLocalAge"& _ 
            "ncyMonitoringID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencySWOTByLocalAgencyMonitor"& _ 
            "ingIDResponse")>  _
        Function GetLocalAgencySWOTByLocalAgencyMonitoringID(ByVal _LocalAgencyMonitoringID As Integer) As Crossroads.Model.LocalAgencyMonitoringSWOT
        
        ''' <summary>
        ''' Sends no filter at all. The filtered task operations above each send a functional area
        ''' ID instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTasks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringTasksResponse")>  _
        Function GetAllClinicMonitoringTasks() As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask)
        
        ''' <summary>
        ''' The year value travels as _FFY. The contract accepts any Integer, so any range checking
        ''' happens in the service, not here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencyMonitoringByFFY"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencyMonitoringByFFYResponse")>  _
        Function GetLocalAgencyMonitoringByFFY(ByVal _FFY As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyMonitoring)
        
        ''' <summary>
        ''' RemoveClinicMonitoringToStaff takes the same _ClinicMonitoringID argument.
        ''' AddOrUpdateClinicMonitoringToStaff sends a single record per call, so writing several
        ''' records back takes several round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToStaff", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToStaffResponse")>  _
        Function GetClinicMonitoringToStaff(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToStaff)
        
        ''' <summary>
        ''' Shares its argument and result type with
        ''' GetAllMonitoringFunctionalAreasByClinicMonitoringID under a distinct action. The service
        ''' may answer the two differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonito"& _ 
            "ringFunctionalAreaByClinicMonitoringID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonitoringFunctional"& _ 
            "AreaByClinicMonitoringIDResponse")>  _
        Function GetClinicMonitoringToMonitoringFunctionalAreaByClinicMonitoringID(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea)
        
        ''' <summary>
        ''' This is the contact counterpart of GetClinicMonitoringToStaff: it takes the same
        ''' _ClinicMonitoringID and returns ClinicMonitoringContactToStaff elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringContactToS"& _ 
            "taff", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringContactToStaffResponse")>  _
        Function GetClinicMonitoringContactToStaff(ByVal _ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringContactToStaff)
        
        ''' <summary>
        ''' Returns every clinic monitoring in one reply. GetClinicMonitoringByClinicID and
        ''' GetClinicMonitoringByLocalAgencyID at the end of the interface send an ID to narrow the
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoring", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicMonitoringResponse")>  _
        Function GetAllClinicMonitoring() As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring)
        
        ''' <summary>
        ''' The argument travels as _SelectedFunctionalAreaMonitoringTaskListID. A single link
        ''' object comes back, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonito"& _ 
            "ringFunctionalAreaToClinicMonitoringTasksByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToMonitoringFunctional"& _ 
            "AreaToClinicMonitoringTasksByIDResponse")>  _
        Function GetClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTasksByID(ByVal _SelectedFunctionalAreaMonitoringTaskListID As Integer) As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask
        
        ''' <summary>
        ''' A MonitoringFunctionalArea and its ClinicMonitoringTask list go out together in one
        ''' request. The Integer is the only value returned. Both arguments are copies serialized
        ''' into the message, so changes the service makes to them are not reflected in the caller's
        ''' objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateMonitoringFunctiona"& _ 
            "lArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateMonitoringFunctionalAreaResponse")>  _
        Function AddOrUpdateMonitoringFunctionalArea(ByVal _FunctionalArea As Crossroads.Model.MonitoringFunctionalArea, ByVal _ClinicMonitoringTasks As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringTask)) As Integer
        
        ''' <summary>
        ''' The previous ID comes first and the new ID second. Because no fault types are declared,
        ''' a False reply and a FaultException are two distinct outcomes, and callers must handle
        ''' both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ChangeScheduledMonitoringFun"& _ 
            "ctionalArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ChangeScheduledMonitoringFunctionalAre"& _ 
            "aResponse")>  _
        Function ChangeScheduledMonitoringFunctionalArea(ByVal _PreviousFunctionalAreaID As Integer, ByVal _NewFunctionalAreaID As Integer) As Boolean
        
        ''' <summary>
        ''' The task IDs travel as a list of Integer. The contract does not stop an empty list or
        ''' duplicate IDs from being sent, so the service decides how such input is treated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ChangeScheduledClinicMonitor"& _ 
            "ingTasks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ChangeScheduledClinicMonitoringTasksRe"& _ 
            "sponse")>  _
        Function ChangeScheduledClinicMonitoringTasks(ByVal _TaskIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Follows the same ID-in, Boolean-out shape as RemoveClinicTaskList and
        ''' RemoveClinicMonitoringSchedule below. Only the Integer key crosses the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveMonitoringFunctionalArea"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveMonitoringFunctionalAreaResponse")>  _
        Function RemoveMonitoringFunctionalArea(ByVal _FunctionalAreaID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicTaskList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicTaskListResponse")>  _
        Function RemoveClinicTaskList(ByVal _ClinicTaskListID As Integer) As Boolean
        
        ''' <summary>
        ''' Unlike the ID-based remove operations, this one sends whole link objects, so every
        ''' serialized member of each element travels, not just its key. The parameter name has no
        ''' underscore and is the element name on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringFuncti"& _ 
            "onalAreaTasks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringFunctionalAreaTa"& _ 
            "sksResponse")>  _
        Function RemoveClinicMonitoringFunctionalAreaTasks(ByVal ClinicMonitoringTaskList As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask)) As Boolean
        
        ''' <summary>
        ''' Sends only _ClinicMonitoringID. The Boolean is the whole answer, with no count of what
        ''' was affected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringSchedu"& _ 
            "le", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringScheduleResponse")>  _
        Function RemoveClinicMonitoringSchedule(ByVal _ClinicMonitoringID As Integer) As Boolean
        
        ''' <summary>
        ''' The reply is a Tuple. Item1 is a plain Integer, and Item2 is a Nullable(Of Integer) that
        ''' can arrive without a value. Check Item2.HasValue before reading Item2.Value, which
        ''' throws InvalidOperationException when the value is empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountOfOpenFollowupTasksF"& _ 
            "orMonitoringTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountOfOpenFollowupTasksForMo"& _ 
            "nitoringTaskResponse")>  _
        Function GetCountOfOpenFollowupTasksForMonitoringTask(ByVal ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ByVal ClinicMonitoringTaskID As Integer) As System.Tuple(Of Integer, System.Nullable(Of Integer))
        
        ''' <summary>
        ''' Returns a bare Integer, so unlike the task-level count above there is no second,
        ''' nullable value. A result of 0 is an ordinary Integer, not a missing one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountOfOpenTasksForClini"& _ 
            "cMonitoring", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountOfOpenTasksForClinicMonitoringRe"& _ 
            "sponse")>  _
        Function GetCountOfOpenTasksForClinicMonitoring(ByVal ClinicMonitoringID As Integer) As Integer
        
        ''' <summary>
        ''' The Nullable(Of Date) result lets the service answer without a date. Callers must check
        ''' HasValue, because reading Value on an empty result throws.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLatestFollowupCompletedDa"& _ 
            "teForClinicMonitoringTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLatestFollowupCompletedDat"& _ 
            "eForClinicMonitoringTaskResponse")>  _
        Function GetLatestFollowupCompletedDateForClinicMonitoringTask(ByVal ClinicMonitoringToMonitoringFunctionalAreaID As Integer, ByVal ClinicMonitoringTaskID As Integer) As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Has the same nullable date shape as the task-level operation above but is keyed by a
        ''' clinic monitoring ID alone. The parameter name has no leading underscore.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLatestCompletedDateForCli"& _ 
            "nicMonitoring", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLatestCompletedDateForClinicMonitoringRe"& _ 
            "sponse")>  _
        Function GetLatestCompletedDateForClinicMonitoring(ByVal ClinicMonitoringID As Integer) As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The parameter is named ID, and that is the element name on the wire, whatever the method
        ''' name says. The single AutomatedProcessingTask result can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAutomatedTaskBySystempro"& _ 
            "cessID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAutomatedTaskBySystemprocessIDResponse")>  _
        Function GetAutomatedTaskBySystemprocessID(ByVal ID As Integer) As Crossroads.Model.AutomatedProcessingTask
        
        ''' <summary>
        ''' The task is sent by value, so the Integer is the only thing handed back. To see the
        ''' state the service saved, fetch the task again through one of the two lookup operations
        ''' around this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveAutomatedProcessingSched"& _ 
            "ule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveAutomatedProcessingScheduleResponse")>  _
        Function SaveAutomatedProcessingSchedule(ByVal obj As Crossroads.Model.AutomatedProcessingTask) As Integer
        
        ''' <summary>
        ''' This is a second lookup path for the same AutomatedProcessingTask type. It sends
        ''' BatchGroupID, which matches the Integer that GetBatchGroup takes further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAutomatedTaskByBatchGro"& _ 
            "upID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAutomatedTaskByBatchGroupIDResponse")>  _
        Function GetAutomatedTaskByBatchGroupID(ByVal BatchGroupID As Integer) As Crossroads.Model.AutomatedProcessingTask
        
        ''' <summary>
        ''' Date arguments are serialized together with their DateTimeKind. A Local value carries
        ''' the caller's offset and can read as a different clock time on a service in another zone.
        ''' GetResearchLog, the next operation, fetches one full Log by Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/LogResearchSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/LogResearchSearchResponse")>  _
        Function LogResearchSearch(ByVal CreatedFromDate As Date, ByVal CreatedToDate As Date, ByVal SearchID As String) As System.Collections.Generic.List(Of Crossroads.Model.LogSearchResult)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetResearchLog", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetResearchLogResponse")>  _
        Function GetResearchLog(ByVal ID As Integer) As Crossroads.Model.Log
        
        ''' <summary>
        ''' The Boolean is the only result, with no ID and no ByRef parameter. The caller cannot
        ''' learn the stored key of the message from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SavePhalconMessage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SavePhalconMessageResponse")>  _
        Function SavePhalconMessage(ByVal phalconMessage As Crossroads.Model.PhalconMessage) As Boolean
        
        ''' <summary>
        ''' Looks up one message by Integer ID. GetPhalconMessages, the next operation, selects by a
        ''' String ControlID instead and returns a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetPhalconMessage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetPhalconMessageResponse")>  _
        Function GetPhalconMessage(ByVal ID As Integer) As Crossroads.Model.PhalconMessage
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetPhalconMessages", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetPhalconMessagesResponse")>  _
        Function GetPhalconMessages(ByVal ControlID As String) As System.Collections.Generic.List(Of Crossroads.Model.PhalconMessage)
        
        ''' <summary>
        ''' Both the argument and the result are plain Strings. The contract gives them no
        ''' structure, so their format is agreed only between the caller and the service
        ''' implementation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/CallSavePhalconData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/CallSavePhalconDataResponse")>  _
        Function CallSavePhalconData(ByVal messageText As String) As String
        
        ''' <summary>
        ''' Five arguments travel in one request: a user name, the Individual list, a clinic ID and
        ''' two String-to-String dictionaries. A Dictionary holds each key once, so each key maps to
        ''' a single value. Only a Boolean comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SendIndividualDataToPhalcon", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SendIndividualDataToPhalconResponse")>  _
        Function SendIndividualDataToPhalcon(ByVal userName As String, ByVal Individuals As System.Collections.Generic.List(Of Crossroads.Model.Individual), ByVal ClinicID As Integer, ByVal IndividualPhalconIDAssociation As System.Collections.Generic.Dictionary(Of String, String), ByVal IndividualChrNumberAssociation As System.Collections.Generic.Dictionary(Of String, String)) As Boolean
        
        ''' <summary>
        ''' A queue entry and a template go out together, and a String comes back. The work runs in
        ''' the service, so the caller needs nothing beyond these two objects to obtain the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/OperationsCommunicationMailM"& _ 
            "erge", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/OperationsCommunicationMailMergeResponse")>  _
        Function OperationsCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String
        
        ''' <summary>
        ''' The whole list is saved in one request and answered with one Boolean, so the reply
        ''' carries no per-item outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateReports", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateReportsResponse")>  _
        Function AddOrUpdateReports(ByVal _Reports As System.Collections.Generic.List(Of Crossroads.Model.Reports)) As Boolean
        
        ''' <summary>
        ''' GetAllReports and GetAllServerReports, the next operation, return the same Reports type
        ''' under separate actions, so the service can fill them from different sources.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllReports", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllReportsResponse")>  _
        Function GetAllReports() As System.Collections.Generic.List(Of Crossroads.Model.Reports)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllServerReports", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllServerReportsResponse")>  _
        Function GetAllServerReports() As System.Collections.Generic.List(Of Crossroads.Model.Reports)
        
        ''' <summary>
        ''' Returns a lookup list with no arguments. Each call is a full round trip, so callers that
        ''' need the list repeatedly pay for each request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllReportTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllReportTypesResponse")>  _
        Function GetAllReportTypes() As System.Collections.Generic.List(Of Crossroads.Model.ReportType)
        
        ''' <summary>
        ''' This is one of three single-report lookups: by Integer ID here, by pRDD string, and by
        ''' ReportName further down. Each returns a reference that may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReportByReportID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReportByReportIDResponse")>  _
        Function GetReportByReportID(ByVal _ReportID As Integer) As Crossroads.Model.Reports
        
        ''' <summary>
        ''' Each call translates one string, so localizing many strings one at a time costs one
        ''' round trip per string. LanguageID is passed through as sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalizedText", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalizedTextResponse")>  _
        Function GetLocalizedText(ByVal DefaultText As String, ByVal LanguageID As Integer) As String
        
        ''' <summary>
        ''' Mirrors the message operations above: the save returns only a Boolean, the next
        ''' operation fetches one record by Integer ID, and the one after lists records by
        ''' IndividualID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveImmunizationMessage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveImmunizationMessageResponse")>  _
        Function SaveImmunizationMessage(ByVal immunizationMessage As Crossroads.Model.ImmunizationMessage) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetImmunizationMessage", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetImmunizationMessageResponse")>  _
        Function GetImmunizationMessage(ByVal ID As Integer) As Crossroads.Model.ImmunizationMessage
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetImmunizationMessages", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetImmunizationMessagesResponse")>  _
        Function GetImmunizationMessages(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ImmunizationMessage)
        
        ''' <summary>
        ''' The billing code is a String, so an empty or differently formatted code is still sent as
        ''' is. The LocalAgency result may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencybyFinanceBilli"& _ 
            "ngCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencybyFinanceBillingCodeResponse")>  _
        Function GetLocalAgencybyFinanceBillingCode(ByVal financeBillingCode As String) As Crossroads.Model.LocalAgency
        
        ''' <summary>
        ''' The message object is serialized and handed to the service, and the service's host
        ''' performs the send. The Boolean reports the outcome, and the caller's own mail settings
        ''' play no part.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SendMail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SendMailResponse")>  _
        Function SendMail(ByVal serializeableMailMessage As Crossroads.Framework.Network.SerializeableMailMessage) As Boolean
        
        ''' <summary>
        ''' The host name, port and timeout are sent to the service, and the check runs there. True
        ''' therefore describes what the service's host can reach, which may differ from what the
        ''' caller's machine can reach.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/IsServerAvailable", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/IsServerAvailableResponse")>  _
        Function IsServerAvailable(ByVal pServerName As String, ByVal pServerPort As Integer, ByVal pTimeOut As Integer) As Boolean
        
        ''' <summary>
        ''' Looks up a report by a pRDD string rather than by ID. The same Reports type comes back
        ''' as from GetReportByReportID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReportByRDD", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReportByRDDResponse")>  _
        Function GetReportByRDD(ByVal pRDD As String) As Crossroads.Model.Reports
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReportByReportName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReportByReportNameResponse")>  _
        Function GetReportByReportName(ByVal ReportName As String) As Crossroads.Model.Reports
        
        ''' <summary>
        ''' IsActiveOnly and an ID list go out together. Each Integer in the list becomes its own
        ''' element in the request, so a long list grows the message accordingly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTipReportColumns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTipReportColumnsResponse")>  _
        Function GetTipReportColumns(ByVal IsActiveOnly As Boolean, ByVal TipReportColumnIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Lookup.TipReportColumn)
        
        ''' <summary>
        ''' Has the same filter shape as GetTipReportColumns, the operation above, applied to
        ''' TipReportColumnCalculation lookups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTipReportColumnCalculatio"& _ 
            "ns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTipReportColumnCalculationsResponse")>  _
        Function GetTipReportColumnCalculations(ByVal IsActiveOnly As Boolean, ByVal TipReportColumnCalculationIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Lookup.TipReportColumnCalculation)
        
        ''' <summary>
        ''' errorMessage is ByRef, which WCF treats as an in-out part. The caller's value travels in
        ''' the request, and the service's value replaces the caller's variable when the reply
        ''' arrives, alongside the Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DeleteFileInternal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DeleteFileInternalResponse")>  _
        Function DeleteFileInternal(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' Has the same in-out errorMessage contract as DeleteFileInternal, the operation above.
        ''' The two differ only in action, so the service tells them apart by which operation is
        ''' called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DeleteFileUpload", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DeleteFileUploadResponse")>  _
        Function DeleteFileUpload(ByVal relativeFilePath As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' The String is produced by the service, so any path it holds describes the service's
        ''' host, not the caller's file system.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetUploadedDirectory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetUploadedDirectoryResponse")>  _
        Function GetUploadedDirectory() As String
        
        ''' <summary>
        ''' DataSyncCheckOutInfo is named without the Crossroads.Model qualifier the other types
        ''' carry, so it resolves through this namespace or the file's project imports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCheckOutInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCheckOutInfoResponse")>  _
        Function GetCheckOutInfo(ByVal ClinicID As Integer) As DataSyncCheckOutInfo
        
        ''' <summary>
        ''' GetServerName, GetServerID and GetDatabaseName, the next two operations, take no
        ''' arguments and describe the service side of the connection, not the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerNameResponse")>  _
        Function GetServerName() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerIDResponse")>  _
        Function GetServerID() As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetDatabaseName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetDatabaseNameResponse")>  _
        Function GetDatabaseName() As String
        
        ''' <summary>
        ''' The BatchGroup is sent by value, so only the Integer result returns. GetBatchGroup takes
        ''' an Integer batchGroupId to read a stored group back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateBatchGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateBatchGroupResponse")>  _
        Function AddOrUpdateBatchGroup(ByVal batchGroup As Crossroads.Model.Lookup.BatchGroup) As Integer
        
        ''' <summary>
        ''' The enum result is serialized by member name. A value that the caller's copy of
        ''' ClientTypeEnum does not define fails deserialization rather than arriving as a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClientType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClientTypeResponse")>  _
        Function GetClientType(ByVal machineName As String) As Crossroads.Model.ClientTypeEnum
        
        ''' <summary>
        ''' The clinic IDs arrive as one String, not a list. The caller has to parse it using
        ''' whatever separator the service writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCheckoutedClinicIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCheckoutedClinicIDsResponse")>  _
        Function GetAllCheckoutedClinicIDs() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetBatchGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetBatchGroupResponse")>  _
        Function GetBatchGroup(ByVal batchGroupId As Integer) As Crossroads.Model.Lookup.BatchGroup
        
        ''' <summary>
        ''' Takes no arguments and returns only a Boolean about the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/IsDisconnectedHub", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/IsDisconnectedHubResponse")>  _
        Function IsDisconnectedHub() As Boolean
        
        ''' <summary>
        ''' This Sub is not marked IsOneWay, so the caller still blocks for an empty reply carrying
        ''' the ReplyAction. Any exception the service throws comes back as a fault on this very
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/BadServiceCall", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/BadServiceCallResponse")>  _
        Sub BadServiceCall()
        
        ''' <summary>
        ''' Returns a String from the service, so it describes the service's build, not the
        ''' caller's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetApplicationVersion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetApplicationVersionResponse")>  _
        Function GetApplicationVersion() As String
        
        ''' <summary>
        ''' Returns raw bytes with no declared format. Byte() is carried as base64 text, and the
        ''' caller must decode the bytes the same way the service encoded them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationLookup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationLookupResponse")>  _
        Function GetConfigurationLookup(ByVal Name As String) As Byte()
        
        ''' <summary>
        ''' Has the same byte result as GetConfigurationLookup, the operation above, but selects by
        ''' a type name and an entity set name instead of one Name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationLookup2", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationLookup2Response")>  _
        Function GetConfigurationLookup2(ByVal TypeName As String, ByVal EntitySetName As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCounties", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCountiesResponse")>  _
        Function GetAllCounties() As System.Collections.Generic.List(Of Crossroads.Model.County)
        
        ''' <summary>
        ''' The state IDs travel as a list of Integer. The result is the same County list type as
        ''' GetAllCounties, the unfiltered form above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCountiesFilterByState"& _ 
            "ID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCountiesFilterByStateIDResponse")>  _
        Function GetAllCountiesFilterByStateID(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.County)
        
        ''' <summary>
        ''' The FIPS code goes as a String, so leading zeros are kept exactly as the caller sends
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountyByFipsCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountyByFipsCodeResponse")>  _
        Function GetCountyByFipsCode(ByVal fipsCode As String) As Crossroads.Model.County
        
        ''' <summary>
        ''' Maps county IDs to FIPS codes, and GetCountyIDsByFipsCodes, the next operation, maps the
        ''' other way. A Dictionary holds each key once, so a repeated input cannot produce two
        ''' entries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFipsCodesByCountyIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFipsCodesByCountyIDsResponse")>  _
        Function GetFipsCodesByCountyIDs(ByVal countyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountyIDsByFipsCodes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountyIDsByFipsCodesResponse")>  _
        Function GetCountyIDsByFipsCodes(ByVal fipsCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer)
        
        ''' <summary>
        ''' GetZipCodeData and GetZipCodeByCode further down both take a zip String and return a
        ''' ZipCode, but as separate actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipCodeData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipCodeDataResponse")>  _
        Function GetZipCodeData(ByVal Zip As String) As Crossroads.Model.ZipCode
        
        ''' <summary>
        ''' Returns every zip code in one reply. That is usually the largest response in this group
        ''' and is bounded by the binding's maximum received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllZipcodes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllZipcodesResponse")>  _
        Function GetAllZipcodes() As System.Collections.Generic.List(Of Crossroads.Model.ZipCode)
        
        ''' <summary>
        ''' Maps zip code IDs to String codes, and GetIDsByZipCodes, the next operation, is the
        ''' inverse. As with the county maps, each key appears at most once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipCodesByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipCodesByIDResponse")>  _
        Function GetZipCodesByID(ByVal zipCodeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.Dictionary(Of Integer, String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetIDsByZipCodes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetIDsByZipCodesResponse")>  _
        Function GetIDsByZipCodes(ByVal zipCodes As System.Collections.Generic.List(Of String)) As System.Collections.Generic.Dictionary(Of String, Integer)
        
        ''' <summary>
        ''' Takes a list of state IDs, while GetStateZipcodes further down takes a single StateID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllZipCodesByStateIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllZipCodesByStateIDsResponse")>  _
        Function GetAllZipCodesByStateIDs(ByVal StateIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipCodeByCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipCodeByCodeResponse")>  _
        Function GetZipCodeByCode(ByVal ZIPCode As String) As Crossroads.Model.ZipCode
        
        ''' <summary>
        ''' The city goes as a free String. Any matching rules, such as case, are applied in the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipcodesByCity", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipcodesByCityResponse")>  _
        Function GetZipcodesByCity(ByVal City As String) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipcodesByCounty", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetZipcodesByCountyResponse")>  _
        Function GetZipcodesByCounty(ByVal CountyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateZipcodes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateZipcodesResponse")>  _
        Function GetStateZipcodes(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ZipCode)
        
        ''' <summary>
        ''' Returns a single Date for a state, which is far smaller than GetStateZipcodes, the
        ''' operation above. A caller can compare it with the date of data it already holds before
        ''' fetching the full list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateZipcodesLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateZipcodesLatestUpdateResponse")>  _
        Function GetStateZipcodesLatestUpdate(ByVal StateID As Integer) As Date
        
        ''' <summary>
        ''' This Sub is two-way, so the call blocks until the service acknowledges it. The new
        ''' individual's ID and the list of possible matches travel in one request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteAuditResponse")>  _
        Sub WriteAudit(ByVal NewIndividualID As Integer, ByVal PossibleMatchedIndividualIDs As System.Collections.Generic.List(Of Integer))
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicConfiguration", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicConfigurationResponse")>  _
        Function GetClinicConfiguration(ByVal ClinicID As Integer) As Crossroads.Model.ClinicConfiguration
        
        ''' <summary>
        ''' Returns only a Date for the clinic, which a caller can compare before fetching the full
        ''' configuration with GetClinicConfiguration, the operation above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicConfigurationTimeSt"& _ 
            "amp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicConfigurationTimeStampResponse")>  _
        Function GetClinicConfigurationTimeStamp(ByVal ClinicID As Integer) As Date
        
        ''' <summary>
        ''' Returns every automated task with no filter. For a single task, use the system process
        ''' or batch group lookups above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllAutomatedProcessingTas"& _ 
            "ks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllAutomatedProcessingTasksResponse")>  _
        Function GetAllAutomatedProcessingTasks() As System.Collections.Generic.List(Of Crossroads.Model.AutomatedProcessingTask)
        
        ''' <summary>
        ''' fileContents and errorMessage are both ByRef. They return from the service with the
        ''' reply, while the Boolean reports success. Only relativeFilePath goes one way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ReadAllTextInternal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ReadAllTextInternalResponse")>  _
        Function ReadAllTextInternal(ByVal relativeFilePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' Has the same in-out shape as ReadAllTextInternal, the operation above. Here the path
        ''' parameter is named filePath, and that name is its element name on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ReadAllTextUpload", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ReadAllTextUploadResponse")>  _
        Function ReadAllTextUpload(ByVal filePath As String, ByRef fileContents As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' fileName comes first and is ByRef, so the service can hand back a different name than
        ''' the one sent, and the caller's variable takes it. fileContents is ByVal and goes one
        ''' way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteAllTextInternal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteAllTextInternalResponse")>  _
        Function WriteAllTextInternal(ByRef fileName As String, ByVal fileContents As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' Has the same ByRef fileName and errorMessage contract as WriteAllTextInternal, the
        ''' operation above, under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteAllTextUpload", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteAllTextUploadResponse")>  _
        Function WriteAllTextUpload(ByRef fileName As String, ByVal fileContents As String, ByRef errorMessage As String) As Boolean
        
        ''' <summary>
        ''' The AutomatedProcessingType enum travels by member name, and the Date carries its
        ''' DateTimeKind. Being a two-way Sub, the call waits for the service's acknowledgement.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateAutomatedProcessingTa"& _ 
            "skLastExecutionDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateAutomatedProcessingTaskLas"& _ 
            "tExecutionDateResponse")>  _
        Sub UpdateAutomatedProcessingTaskLastExecutionDate(ByVal AutomatedProcessingTaskType As Crossroads.Model.AutomatedProcessingType, ByVal ExecutedDate As Date)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfiguration", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationResponse")>  _
        Function GetConfiguration() As Crossroads.Model.Configuration
        
        ''' <summary>
        ''' Returns a single Date, a lighter check than GetConfiguration, the operation above, for
        ''' callers deciding whether to reload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationLatestUpdat"& _ 
            "e", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetConfigurationLatestUpdateResponse")>  _
        Function GetConfigurationLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date comes from the service's clock. It is already as old as the reply's travel time
        ''' when the caller reads it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerTime", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetServerTimeResponse")>  _
        Function GetServerTime() As Date
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFoodListForConfiguration", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFoodListForConfigurationResponse")>  _
        Function GetFoodListForConfiguration(ByVal FoodTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Food)
        
        ''' <summary>
        ''' Adds an AsOfDate to the FoodTypeID that GetFoodListForConfiguration, the operation
        ''' above, takes. The date travels with its DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFoodListForMerging", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFoodListForMergingResponse")>  _
        Function GetFoodListForMerging(ByVal FoodTypeID As Integer, ByVal AsOfDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Food)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetPrintLabelTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetPrintLabelTypesResponse")>  _
        Function GetPrintLabelTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.PrintLabelType)
        
        ''' <summary>
        ''' The misspelled operation name is also in both action strings. It must stay as written to
        ''' match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetSurveyDistribtuionSystem"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetSurveyDistribtuionSystemsResponse")>  _
        Function GetSurveyDistribtuionSystems() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.SurveyDistributionSystem)
        
        ''' <summary>
        ''' Takes no arguments and returns a list of HL7Lookup records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetHL7LookupList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetHL7LookupListResponse")>  _
        Function GetHL7LookupList() As System.Collections.Generic.List(Of Crossroads.Model.HL7Lookup)
        
        ''' <summary>
        ''' Selects by a String MessageControlID, the same kind of key that GetPhalconMessages takes
        ''' as ControlID. The result is a single object that may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFamilyDataByPhalconMessag"& _ 
            "eControlID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFamilyDataByPhalconMessageControlIDR"& _ 
            "esponse")>  _
        Function GetFamilyDataByPhalconMessageControlID(ByVal MessageControlID As String) As Crossroads.Model.PhalconFamilyData
        
        ''' <summary>
        ''' Returns one Date for the county data, a lighter call than GetAllCounties.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCountiesLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllCountiesLatestUpdateResponse")>  _
        Function GetAllCountiesLatestUpdate() As Date
        
        ''' <summary>
        ''' Encrypt turns a String into a Byte() and Decrypt takes a Byte() back to a String. Both
        ''' run in the service, so the caller only ever holds the text and the bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/Encrypt", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/EncryptResponse")>  _
        Function Encrypt(ByVal UnencryptedValue As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/Decrypt", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DecryptResponse")>  _
        Function Decrypt(ByVal EncryptedValue As Byte()) As String
        
        ''' <summary>
        ''' List(Of Byte) is serialized as one XML element per byte, unlike Byte(), which travels as
        ''' base64. Large files therefore make much larger messages through this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/WriteFileResponse")>  _
        Function WriteFile(ByVal listOfBytes As System.Collections.Generic.List(Of Byte), ByVal filename As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencies", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgenciesResponse")>  _
        Function GetLocalAgencies() As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        ''' <summary>
        ''' Looks up by LocalAgencyID and returns a reference that may be Nothing.
        ''' GetStateAgencyByID, the next operation, works the same way for state agencies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencyByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetLocalAgencyByIDResponse")>  _
        Function GetLocalAgencyByID(ByVal LocalAgencyID As Integer) As Crossroads.Model.LocalAgency
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateAgencyByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateAgencyByIDResponse")>  _
        Function GetStateAgencyByID(ByVal StateAgencyID As Integer) As Crossroads.Model.StateAgency
        
        ''' <summary>
        ''' Takes an agency ID and returns its clinics. GetAgenciesForState, the next operation,
        ''' goes one level up, from state to local agencies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicsForAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicsForAgencyResponse")>  _
        Function GetClinicsForAgency(ByVal AgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAgenciesForState", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAgenciesForStateResponse")>  _
        Function GetAgenciesForState(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateAgencies", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetStateAgenciesResponse")>  _
        Function GetStateAgencies() As System.Collections.Generic.List(Of Crossroads.Model.StateAgency)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllClinicsResponse")>  _
        Function GetAllClinics() As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
        ''' <summary>
        ''' GetAllClinics, the operation above, returns the full list, while this one returns a
        ''' single Clinic or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicByIDResponse")>  _
        Function GetClinicByID(ByVal ClinicID As Integer) As Crossroads.Model.Clinic
        
        ''' <summary>
        ''' Three lists come back in one round trip as a Tuple. Item1 holds state agencies, Item2
        ''' local agencies and Item3 clinics, and callers must read them by those positions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllStateAgencyLocalAgency"& _ 
            "ClinicNamesAndAlternateIds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllStateAgencyLocalAgenc"& _ 
            "yClinicNamesAndAlternateIdsResponse")>  _
        Function GetAllStateAgencyLocalAgencyClinicNamesAndAlternateIds() As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.StateAgency), System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), System.Collections.Generic.List(Of Crossroads.Model.Clinic))
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllReferenceTables", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllReferenceTablesResponse")>  _
        Function GetAllReferenceTables() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.ReferenceTable)
        
        ''' <summary>
        ''' The table name and the where clause travel as plain Strings, and the result is an
        ''' untyped DataTable. Column names and types are known only at run time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllRecordsForReferenceTa"& _ 
            "ble", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllRecordsForReferenceTableResponse")>  _
        Function GetAllRecordsForReferenceTable(ByVal tableName As String, ByVal whereClause As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Adds a list of foreign table names to the same table name and where clause. The reply is
        ''' a DataSet, so several tables can return together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReferenceTableData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReferenceTableDataResponse")>  _
        Function GetReferenceTableData(ByVal tableName As String, ByVal whereClause As String, ByVal foreignTableNames As System.Collections.Generic.List(Of String)) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns schema information as a DataTable for one table name. Its columns are defined by
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTableSchemaInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTableSchemaInformationResponse")>  _
        Function GetTableSchemaInformation(ByVal TableName As String) As System.Data.DataTable
        
        ''' <summary>
        ''' A DataTable can be serialized only when its TableName is set, so the caller must name
        ''' the table before passing it here. The call is two-way and waits for acknowledgement.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/PersistReferenceTableData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/PersistReferenceTableDataResponse")>  _
        Sub PersistReferenceTableData(ByVal dt As System.Data.DataTable)
        
        ''' <summary>
        ''' Takes a zip String and returns at most one County.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountyByZipCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCountyByZipCodeResponse")>  _
        Function GetCountyByZipCode(ByVal zip As String) As Crossroads.Model.County
        
        ''' <summary>
        ''' The whole system configuration moves as one String in each direction, here and in
        ''' GetSystemConfiguration, the next operation. The contract gives it no structure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveSystemConfiguration", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveSystemConfigurationResponse")>  _
        Sub SaveSystemConfiguration(ByVal SystemConfiguration As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetSystemConfiguration", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetSystemConfigurationResponse")>  _
        Function GetSystemConfiguration() As String
        
        ''' <summary>
        ''' Takes no arguments and returns a single Boolean flag from the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/IsForcePaymentsMultipleChec"& _ 
            "ks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/IsForcePaymentsMultipleChecksResponse")>  _
        Function IsForcePaymentsMultipleChecks() As Boolean
        
        ''' <summary>
        ''' Both arguments and results are sent by value, so use the returned AlertFamily rather
        ''' than the one passed in to see what the service stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveAlertFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveAlertFamilyResponse")>  _
        Function SaveAlertFamily(ByVal alertFamily As Crossroads.Model.AlertFamily) As Crossroads.Model.AlertFamily
        
        ''' <summary>
        ''' The AlertStatus enum travels by member name. A value the service's copy of the enum
        ''' lacks fails serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAlertsforFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAlertsforFamilyResponse")>  _
        Function GetAlertsforFamily(ByVal familyId As Integer, ByVal status As Crossroads.Model.AlertStatus) As System.Collections.Generic.List(Of Crossroads.Model.AlertFamily)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateAlertFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateAlertFamilyResponse")>  _
        Function UpdateAlertFamily(ByVal alertFamily As Crossroads.Model.AlertFamily) As Crossroads.Model.AlertFamily
        
        ''' <summary>
        ''' Follows the same pattern as the family alert operations above: the vendor save and
        ''' update each return a new AlertVendor, and the status filter is an enum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveAlertVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveAlertVendorResponse")>  _
        Function SaveAlertVendor(ByVal alertVendor As Crossroads.Model.AlertVendor) As Crossroads.Model.AlertVendor
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAlertsforVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAlertsforVendorResponse")>  _
        Function GetAlertsforVendor(ByVal VendorId As Integer, ByVal status As Crossroads.Model.AlertStatus) As System.Collections.Generic.List(Of Crossroads.Model.AlertVendor)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateAlertVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateAlertVendorResponse")>  _
        Function UpdateAlertVendor(ByVal alertVendor As Crossroads.Model.AlertVendor) As Crossroads.Model.AlertVendor
        
        ''' <summary>
        ''' Takes no arguments, yet it is a two-way Sub, so the caller blocks until the service
        ''' finishes and acknowledges.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/VendorBatch_UpdateReminderAl"& _ 
            "ertTasks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/VendorBatch_UpdateReminderAlertTasksRespon"& _ 
            "se")>  _
        Sub VendorBatch_UpdateReminderAlertTasks()
        
        ''' <summary>
        ''' The task is sent by value. Only the Integer result returns to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateReminderAlertTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateReminderAlertTaskResponse")>  _
        Function AddOrUpdateReminderAlertTask(ByVal ReminderTask As Crossroads.Model.ReminderAlertTask) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllWICTasks", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllWICTasksResponse")>  _
        Function GetAllWICTasks(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICTask)
        
        ''' <summary>
        ''' Takes the same UserID as GetAllWICTasks, the operation above, but under a separate
        ''' action, so the service may return a different subset.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTasksVisibleToUserByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTasksVisibleToUserByIDResponse")>  _
        Function GetTasksVisibleToUserByID(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICTask)
        
        ''' <summary>
        ''' Returns three Integers as Item1 through Item3 of a Tuple. Their meaning is fixed only by
        ''' their position in the service's reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTasksVisibleToUserByIDAn"& _ 
            "dPriorityLevels", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTasksVisibleToUserByIDAndPriority"& _ 
            "LevelsResponse")>  _
        Function GetTasksVisibleToUserByIDAndPriorityLevels(ByVal UserID As Integer, ByVal SelectedLocalAgencyID As Integer) As System.Tuple(Of Integer, Integer, Integer)
        
        ''' <summary>
        ''' The AppRoles list is serialized into each request. GetWICTasksByPriority, the next
        ''' operation, takes the same pair of arguments and returns the tasks rather than their
        ''' count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByPriorityCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByPriorityCountResponse")>  _
        Function GetWICTasksByPriorityCount(ByVal PriorityLevelID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByPriority", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByPriorityResponse")>  _
        Function GetWICTasksByPriority(ByVal PriorityLevelID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Crossroads.Model.WICTask)
        
        ''' <summary>
        ''' Has the same AppRoles argument as the priority operations, with a TaskTypeID as the
        ''' first filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByTaskType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByTaskTypeResponse")>  _
        Function GetWICTasksByTaskType(ByVal TaskTypeID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Crossroads.Model.WICTask)
        
        ''' <summary>
        ''' Has the same AppRoles argument again, with a StatusID as the first filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetWICTasksByStatusResponse")>  _
        Function GetWICTasksByStatus(ByVal StatusID As Integer, ByVal AppRoles As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As System.Collections.Generic.List(Of Crossroads.Model.WICTask)
        
        ''' <summary>
        ''' Takes a criteria object rather than an ID. All its serialized members travel, and one
        ''' ReminderAlertTask, which may be Nothing, comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReminderTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetReminderTaskResponse")>  _
        Function GetReminderTask(ByVal _VendorTask As Crossroads.Model.ReminderAlertTaskCriteria) As Crossroads.Model.ReminderAlertTask
        
        ''' <summary>
        ''' Returns a WICTask separate from the one sent. Use the returned object to see anything
        ''' the service filled in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/CreateNewVendorTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/CreateNewVendorTaskResponse")>  _
        Function CreateNewVendorTask(ByVal WICTask As Crossroads.Model.WICTask) As Crossroads.Model.WICTask
        
        ''' <summary>
        ''' Sends a whole list of tasks. Being a two-way Sub, it confirms only that the call
        ''' finished, with no per-task result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateVendorTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/UpdateVendorTaskResponse")>  _
        Sub UpdateVendorTask(ByVal VendorTasks As System.Collections.Generic.List(Of Crossroads.Model.WICTask))
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTaskType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetTaskTypeResponse")>  _
        Function GetTaskType(ByVal TaskTypeID As Integer) As Crossroads.Model.WICTaskType
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllTaskType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllTaskTypeResponse")>  _
        Function GetAllTaskType() As System.Collections.Generic.List(Of Crossroads.Model.WICTaskType)
        
        ''' <summary>
        ''' Sends the full task object, not just its ID, so all its serialized members go out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ClearTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/ClearTaskResponse")>  _
        Sub ClearTask(ByVal Task As Crossroads.Model.WICTask)
        
        ''' <summary>
        ''' AddOrUpdateWICTask and AddOrUpdateVendorWICTask, the next operation, share one signature
        ''' but differ in action. The service treats them as separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateWICTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateWICTaskResponse")>  _
        Function AddOrUpdateWICTask(ByVal Task As Crossroads.Model.WICTask) As Crossroads.Model.WICTask
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateVendorWICTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateVendorWICTaskResponse")>  _
        Function AddOrUpdateVendorWICTask(ByVal Task As Crossroads.Model.WICTask) As Crossroads.Model.WICTask
        
        ''' <summary>
        ''' Selects by a type ID. InsertOrUpdateFtpConfig, the next operation, sends a whole
        ''' FtpConfig back and returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFtpConfig", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetFtpConfigResponse")>  _
        Function GetFtpConfig(ByVal FtpConfigTypeID As Integer) As Crossroads.Model.FtpConfig
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/InsertOrUpdateFtpConfig", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/InsertOrUpdateFtpConfigResponse")>  _
        Function InsertOrUpdateFtpConfig(ByVal ftpConfig As Crossroads.Model.FtpConfig) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetComments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCommentsResponse")>  _
        Function GetComments(ByVal commentThreadID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Comment)
        
        ''' <summary>
        ''' Takes a list of thread IDs, so one request can replace many calls to GetComments, the
        ''' operation above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCommentsByCommentThreadId"& _ 
            "List", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetCommentsByCommentThreadIdListResponse")>  _
        Function GetCommentsByCommentThreadIdList(ByVal commentThreadIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Comment)
        
        ''' <summary>
        ''' commentTrackingID is ByRef. Its value from the service replaces the caller's variable
        ''' when the reply arrives, alongside the Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddComment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddCommentResponse")>  _
        Function AddComment(ByVal commentThreadID As Integer, ByVal newComment As Crossroads.Model.Comment, ByRef commentTrackingID As String) As Integer
        
        ''' <summary>
        ''' commentIDs and commentTrackingIDs are ByRef lists. After the call, the caller's
        ''' variables point to new lists deserialized from the reply, not to the instances passed
        ''' in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateComments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateCommentsResponse")>  _
        Function AddOrUpdateComments(ByVal commentThreadID As Integer, ByVal comments As System.Collections.Generic.List(Of Crossroads.Model.Comment), ByRef commentIDs As System.Collections.Generic.List(Of Integer), ByRef commentTrackingIDs As System.Collections.Generic.List(Of String)) As Boolean
        
        ''' <summary>
        ''' The thread is sent by value and only the Integer result returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateCommentThread", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateCommentThreadResponse")>  _
        Function AddOrUpdateCommentThread(ByVal commentThread As Crossroads.Model.CommentThread) As Integer
        
        ''' <summary>
        ''' The result maps each ParticipantCommentType to a list of threads. Since a Dictionary
        ''' holds each key once, each comment type maps to a single list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetParticipantComments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetParticipantCommentsResponse")>  _
        Function GetParticipantComments(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal IsFosterChild As Boolean, ByVal IsIndividualChild As Boolean, ByVal CommentType As Crossroads.Model.ParticipantCommentType) As System.Collections.Generic.Dictionary(Of Crossroads.Model.ParticipantCommentType, System.Collections.Generic.List(Of Crossroads.Model.CommentThread))
        
        ''' <summary>
        ''' Sends only a Decimal and gets back a full MaximumQuantityPerFI.
        ''' SaveOrUpdateMaximumQuantityPerFI, the next operation, does the reverse: it sends the
        ''' object and returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddMaximumQuantityPerFI", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddMaximumQuantityPerFIResponse")>  _
        Function AddMaximumQuantityPerFI(ByVal maximumQuantity As Decimal) As Crossroads.Model.Lookup.MaximumQuantityPerFI
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveOrUpdateMaximumQuantityP"& _ 
            "erFI", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveOrUpdateMaximumQuantityPerFIResponse")>  _
        Function SaveOrUpdateMaximumQuantityPerFI(ByVal MaximumQuantityPerFI As Crossroads.Model.Lookup.MaximumQuantityPerFI) As Integer
        
        ''' <summary>
        ''' Returns a Boolean, not a log record. The BatchProcessEnum argument travels by member
        ''' name together with the file name String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetBatchProcessLogByBatchFil"& _ 
            "eName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetBatchProcessLogByBatchFileNameResponse")>  _
        Function GetBatchProcessLogByBatchFileName(ByVal BatchFileName As String, ByVal BatchProcessID As Crossroads.Model.Lookup.BatchProcessEnum) As Boolean
        
        ''' <summary>
        ''' Takes three scope IDs in state, local agency and clinic order. GetDashboardNewsList and
        ''' GetAllUnExpiredNews share this parameter list, so the argument order must be kept on
        ''' every call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllNews", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllNewsResponse")>  _
        Function GetAllNews(ByVal stateId As Integer, ByVal localAgencyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.News)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetNewsbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetNewsbyIdResponse")>  _
        Function GetNewsbyId(ByVal newsId As Integer) As Crossroads.Model.News
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetDashboardNewsList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetDashboardNewsListResponse")>  _
        Function GetDashboardNewsList(ByVal stateId As Integer, ByVal localAgencyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.News)
        
        ''' <summary>
        ''' Returns a News object separate from the one sent. Read service-assigned values from the
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveorUpdateNews", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveorUpdateNewsResponse")>  _
        Function SaveorUpdateNews(ByVal news As Crossroads.Model.News) As Crossroads.Model.News
        
        ''' <summary>
        ''' Takes only the Integer ID and answers with a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DeleteNewsbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/DeleteNewsbyIdResponse")>  _
        Function DeleteNewsbyId(ByVal newsId As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllUnExpiredNews", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllUnExpiredNewsResponse")>  _
        Function GetAllUnExpiredNews(ByVal stateId As Integer, ByVal localAgencyId As Integer, ByVal clinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.News)
        
        ''' <summary>
        ''' Returns all MonitoringFunctionalArea records with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllMonitoringFunctionalA"& _ 
            "reas", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetAllMonitoringFunctionalAreasResponse")>  _
        Function GetAllMonitoringFunctionalAreas() As System.Collections.Generic.List(Of Crossroads.Model.MonitoringFunctionalArea)
        
        ''' <summary>
        ''' Takes no arguments and returns a Boolean. LocalAgencyMonitoringCommunications, the next
        ''' operation, has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddNewLocalAgenciesToLocal"& _ 
            "AgencyMonitoring", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddNewLocalAgenciesToLocalAgencyM"& _ 
            "onitoringResponse")>  _
        Function AddNewLocalAgenciesToLocalAgencyMonitoring() As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/LocalAgencyMonitoringCommunic"& _ 
            "ations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/LocalAgencyMonitoringCommunicationsRespons"& _ 
            "e")>  _
        Function LocalAgencyMonitoringCommunications() As Boolean
        
        ''' <summary>
        ''' The object is sent by value and only the Integer comes back. The same holds for the
        ''' other AddOrUpdate operations that follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateLocalAgencyMonit"& _ 
            "oring", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateLocalAgencyMonitoringResponse")>  _
        Function AddOrUpdateLocalAgencyMonitoring(ByVal _LocalAgency As Crossroads.Model.LocalAgencyMonitoring) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoring", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringResponse")>  _
        Function AddOrUpdateClinicMonitoring(ByVal _ClinicMonitoring As Crossroads.Model.ClinicMonitoring) As Integer
        
        ''' <summary>
        ''' The scanned document record is sent as an object.
        ''' GetClinicMonitoringToScannedDocumentByClinicMonitoringID further down lists such records
        ''' by clinic monitoring ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveClinicMonitoringScanned"& _ 
            "FileInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/SaveClinicMonitoringScannedFileInformat"& _ 
            "ionResponse")>  _
        Function SaveClinicMonitoringScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.ClinicMonitoringToScannedDocument) As Integer
        
        ''' <summary>
        ''' Saves the record read by GetLocalAgencySWOTByLocalAgencyMonitoringID near the top of the
        ''' interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateLocalAgencyMonit"& _ 
            "oringSWOT", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateLocalAgencyMonitoringSWOTResp"& _ 
            "onse")>  _
        Function AddOrUpdateLocalAgencyMonitoringSWOT(ByVal _LocalAgencyMonitoringSWOT As Crossroads.Model.LocalAgencyMonitoringSWOT) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToScanned"& _ 
            "DocumentByClinicMonitoringID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringToScan"& _ 
            "nedDocumentByClinicMonitoringIDResponse")>  _
        Function GetClinicMonitoringToScannedDocumentByClinicMonitoringID(ByVal ClinicMonitoringID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoringToScannedDocument)
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringToS"& _ 
            "taff", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringToStaffResponse")>  _
        Function AddOrUpdateClinicMonitoringToStaff(ByVal _ClinicMonitoringToStaff As Crossroads.Model.ClinicMonitoringToStaff) As Integer
        
        ''' <summary>
        ''' RemoveClinicMonitoringToStaff and RemoveClinicMonitoringContactToStaff, the next
        ''' operation, each take a clinic monitoring ID, not a single staff record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringToStaff"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringToStaffResponse")>  _
        Function RemoveClinicMonitoringToStaff(ByVal _ClinicMonitoringID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringConta"& _ 
            "ctToStaff", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/RemoveClinicMonitoringContactToStaffRes"& _ 
            "ponse")>  _
        Function RemoveClinicMonitoringContactToStaff(ByVal _ClinicMonitoringID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringC"& _ 
            "ontactToStaff", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringContactToS"& _ 
            "taffResponse")>  _
        Function AddOrUpdateClinicMonitoringContactToStaff(ByVal _ClinicMonitoringContactToStaff As Crossroads.Model.ClinicMonitoringContactToStaff) As Integer
        
        ''' <summary>
        ''' Saves one link record per call.
        ''' AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask, the next
        ''' operation, does the same one level down for task links.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringT"& _ 
            "oMonitoringFunctionalArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringT"& _ 
            "oMonitoringFunctionalAreaResponse")>  _
        Function AddOrUpdateClinicMonitoringToMonitoringFunctionalArea(ByVal _ClinicMonitoringToMonitoringFunctionalArea As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalArea) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringT"& _ 
            "oMonitoringFunctionalAreaToClinicMonitoringTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/AddOrUpdateClinicMonitoringT"& _ 
            "oMonitoringFunctionalAreaToClinicMonitoringTaskResponse")>  _
        Function AddOrUpdateClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask(ByVal _ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask As Crossroads.Model.ClinicMonitoringToMonitoringFunctionalAreaToClinicMonitoringTask) As Integer
        
        ''' <summary>
        ''' Returns one ClinicMonitoring or Nothing. The two operations that follow return lists
        ''' filtered by clinic ID and by local agency ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByIDResponse")>  _
        Function GetClinicMonitoringByID(ByVal _ClinicMonitoringID As Integer) As Crossroads.Model.ClinicMonitoring
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByClinicI"& _ 
            "D", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByClinicIDResponse")>  _
        Function GetClinicMonitoringByClinicID(ByVal _ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring)
        
        ''' <summary>
        ''' Its argument travels as _LocalAgencyID, as spelled. Like every operation here, it blocks
        ''' the caller until the reply arrives or the binding's timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByLocalAg"& _ 
            "encyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICommonDataService/GetClinicMonitoringByLocalAgencyIDResponse")>  _
        Function GetClinicMonitoringByLocalAgencyID(ByVal _LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicMonitoring)
        
    End Interface
    
End Namespace
