' Gives the rest of the program a typed WCF client for the IFamilyDataService contract. Each
' public member hands its arguments, in the same order, to the channel that ClientBase builds for
' that contract, and returns whatever the channel returns. Nothing is cached, validated, converted
' or retried here, so every call is one remote operation. Any rule about IDs, dates, flags or
' lists is enforced, if at all, by the service. The constructors only decide how the endpoint,
' binding and address are found. The channel itself comes into being the first time an operation
' reads MyBase.Channel, and values flow back only through return values and ByRef parameters.
Imports System
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.ServiceModel
Imports Crossroads.Framework
Imports Crossroads.Model

Namespace FamilyDataService
    
    ''' <summary>
    ''' All connection state lives in ClientBase. Once the channel faults after a transport error or
    ''' timeout, later calls on the same instance throw, so a faulted instance is aborted and
    ''' replaced rather than reused. Closing or disposing the instance releases the channel for
    ''' every method below at once. DebuggerStepThrough makes the debugger step over these members,
    ''' so stepping into a call goes straight past the forwarding line. The GeneratedCode attribute
    ''' marks the members for analyzers and tools as produced from the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class FamilyDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of FamilyDataService.IFamilyDataService)
        Implements FamilyDataService.IFamilyDataService
        
        ''' <summary>
        ''' Reads the client endpoint for IFamilyDataService from the application configuration.
        ''' ClientBase throws from this constructor if no endpoint matches the contract, or if
        ''' several do and there is no name to choose between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one named client endpoint from configuration, which resolves the case where
        ''' several endpoints serve this contract. The name must match a configured endpoint, or
        ''' construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its address. The string is
        ''' parsed into an EndpointAddress here, so a malformed URI fails during construction rather
        ''' than at the first service call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, so
        ''' identity or address headers built in code travel with it unchanged.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, because binding and address come entirely from the
        ''' caller. A binding that does not match what the service exposes is only detected when the
        ''' first operation runs.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes no input and returns the service's flag unchanged. On a fresh instance, this call,
        ''' like any other, is the first read of Channel and so also opens the connection. Network
        ''' or configuration errors can therefore surface from what looks like a simple flag read.
        ''' </summary>
        Public Function DualParticipationBuild() As Boolean Implements FamilyDataService.IFamilyDataService.DualParticipationBuild
            Return MyBase.Channel.DualParticipationBuild
        End Function
        
        ''' <summary>
        ''' The Child returned is a fresh object deserialized from the reply. Edits to it stay local
        ''' until it is sent back through UpdateChild, and two calls with the same ID give two
        ''' separate objects.
        ''' </summary>
        Public Function GetChild(ByVal ID As Integer) As Crossroads.Model.Child Implements FamilyDataService.IFamilyDataService.GetChild
            Return MyBase.Channel.GetChild(ID)
        End Function
        
        ''' <summary>
        ''' Serializes the whole Child graph at the moment of the call, together with the owning
        ''' family's ID. Changes made to the object after this returns are not seen by the service.
        ''' The Boolean is the service's own answer, passed through untouched.
        ''' </summary>
        Public Function UpdateChild(ByVal Child As Crossroads.Model.Child, ByVal familyId As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateChild
            Return MyBase.Channel.UpdateChild(Child, familyId)
        End Function
        
        ''' <summary>
        ''' Keyed by the child's ID rather than an outcome ID, which pairs it with the Link and
        ''' Unlink calls for a child that follow.
        ''' </summary>
        Public Function GetPregnancyOutcome(ByVal ChildID As Integer) As Crossroads.Model.PregnancyOutcome Implements FamilyDataService.IFamilyDataService.GetPregnancyOutcome
            Return MyBase.Channel.GetPregnancyOutcome(ChildID)
        End Function
        
        ''' <summary>
        ''' Both IDs are Integers, child first and outcome second. Swapping them still compiles, so
        ''' argument order is the only guard. Unlink below takes the same two IDs in the same order.
        ''' </summary>
        Public Sub LinkPregnancyOutcomeForChild(ByVal ChildID As Integer, ByVal PregnancyoutcomeID As Integer) Implements FamilyDataService.IFamilyDataService.LinkPregnancyOutcomeForChild
            MyBase.Channel.LinkPregnancyOutcomeForChild(ChildID, PregnancyoutcomeID)
        End Sub
        
        Public Sub UnlinkPregnancyOutcomeForChild(ByVal ChildID As Integer, ByVal PregnancyOutcomeID As Integer) Implements FamilyDataService.IFamilyDataService.UnlinkPregnancyOutcomeForChild
            MyBase.Channel.UnlinkPregnancyOutcomeForChild(ChildID, PregnancyOutcomeID)
        End Sub
        
        ''' <summary>
        ''' The full Date, including any time of day, is sent as given. Any matching on the calendar
        ''' day alone happens on the service, not here.
        ''' </summary>
        Public Function GetChildsByDOB(ByVal DateOfBirth As Date) As System.Collections.Generic.List(Of Crossroads.Model.Child) Implements FamilyDataService.IFamilyDataService.GetChildsByDOB
            Return MyBase.Channel.GetChildsByDOB(DateOfBirth)
        End Function
        
        ''' <summary>
        ''' CommentThreadID is Nullable, so passing Nothing sends no comment thread at all, which is
        ''' different from sending zero. The Integer result comes straight from the service.
        ''' </summary>
        Public Function AddChildMedicalHealthCondition(ByVal PregnancyOutcomeID As Integer, ByVal HealthConditionID As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Integer Implements FamilyDataService.IFamilyDataService.AddChildMedicalHealthCondition
            Return MyBase.Channel.AddChildMedicalHealthCondition(PregnancyOutcomeID, HealthConditionID, CommentThreadID)
        End Function
        
        ''' <summary>
        ''' Being a Sub, it reports nothing back. A caller learns of a failure only through an
        ''' exception raised by the channel.
        ''' </summary>
        Public Sub DeleteAllChildMedicalHealthConditions(ByVal PregnancyOutcomeID As Integer) Implements FamilyDataService.IFamilyDataService.DeleteAllChildMedicalHealthConditions
            MyBase.Channel.DeleteAllChildMedicalHealthConditions(PregnancyOutcomeID)
        End Sub
        
        ''' <summary>
        ''' Same shape as UpdateChild: the full object first, then the family ID. The object is
        ''' serialized at call time.
        ''' </summary>
        Public Function UpdateWoman(ByVal woman As Crossroads.Model.Woman, ByVal familyId As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateWoman
            Return MyBase.Channel.UpdateWoman(woman, familyId)
        End Function
        
        Public Function GetWoman(ByVal ID As Integer) As Crossroads.Model.Woman Implements FamilyDataService.IFamilyDataService.GetWoman
            Return MyBase.Channel.GetWoman(ID)
        End Function
        
        ''' <summary>
        ''' Reaches a Woman from the pregnancy side, the opposite direction from GetAllPregnancies,
        ''' which goes from a woman's ID to her pregnancies.
        ''' </summary>
        Public Function GetWomanByPregnancy(ByVal PregnancyID As Integer) As Crossroads.Model.Woman Implements FamilyDataService.IFamilyDataService.GetWomanByPregnancy
            Return MyBase.Channel.GetWomanByPregnancy(PregnancyID)
        End Function
        
        ''' <summary>
        ''' ScanDocumentIDs is ByRef, so the list goes out with the request and the caller's
        ''' variable is then assigned whatever list the reply carries. Another variable still
        ''' pointing at the list object first passed in does not see those returned values. The
        ''' Integer result is separate from the list.
        ''' </summary>
        Public Function AddPregnancy(ByVal WomanID As Integer, ByVal Pregnancy As Crossroads.Model.Pregnancy, ByRef ScanDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FamilyDataService.IFamilyDataService.AddPregnancy
            Return MyBase.Channel.AddPregnancy(WomanID, Pregnancy, ScanDocumentIDs)
        End Function
        
        ''' <summary>
        ''' Uses the same ByRef list pattern as AddPregnancy. After the call, read ScanDocumentIDs
        ''' from the variable that was passed, not from any earlier alias of the list.
        ''' </summary>
        Public Sub UpdatePregnancy(ByVal Pregnancy As Crossroads.Model.Pregnancy, ByRef ScanDocumentIDs As System.Collections.Generic.List(Of Integer)) Implements FamilyDataService.IFamilyDataService.UpdatePregnancy
            MyBase.Channel.UpdatePregnancy(Pregnancy, ScanDocumentIDs)
        End Sub
        
        ''' <summary>
        ''' Decimal keeps the value exact through serialization. For example, 24.35 reaches the
        ''' service as 24.35, with no binary floating-point rounding on the way.
        ''' </summary>
        Public Sub UpdatePrePregnancyBMI(ByVal PregnancyId As Integer, ByVal PrePregnancyBMI As Decimal) Implements FamilyDataService.IFamilyDataService.UpdatePrePregnancyBMI
            MyBase.Channel.UpdatePrePregnancyBMI(PregnancyId, PrePregnancyBMI)
        End Sub
        
        ''' <summary>
        ''' Sends the entire Pregnancy object along with the woman's ID rather than a single key, so
        ''' the whole graph is serialized and its size counts toward the request message.
        ''' </summary>
        Public Sub RemovePregnancy(ByVal WomanID As Integer, ByVal Pregnancy As Crossroads.Model.Pregnancy) Implements FamilyDataService.IFamilyDataService.RemovePregnancy
            MyBase.Channel.RemovePregnancy(WomanID, Pregnancy)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the child health condition call: the parent ID, then the condition ID,
        ''' then an optional comment thread, where Nothing means none.
        ''' </summary>
        Public Function AddPregnancyInducedHealthCondition(ByVal PregnancyID As Integer, ByVal HealthConditionID As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Integer Implements FamilyDataService.IFamilyDataService.AddPregnancyInducedHealthCondition
            Return MyBase.Channel.AddPregnancyInducedHealthCondition(PregnancyID, HealthConditionID, CommentThreadID)
        End Function
        
        Public Sub DeleteAllPregnancyInducedHealthConditions(ByVal PregnancyID As Integer) Implements FamilyDataService.IFamilyDataService.DeleteAllPregnancyInducedHealthConditions
            MyBase.Channel.DeleteAllPregnancyInducedHealthConditions(PregnancyID)
        End Sub
        
        ''' <summary>
        ''' Same argument order as AddPregnancyInducedHealthCondition. Only the operation name
        ''' differs, so picking the wrong one of the two compiles silently.
        ''' </summary>
        Public Function AddPregnancyNutritionRelatedHealthCondition(ByVal PregnancyID As Integer, ByVal HealthConditionID As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Integer Implements FamilyDataService.IFamilyDataService.AddPregnancyNutritionRelatedHealthCondition
            Return MyBase.Channel.AddPregnancyNutritionRelatedHealthCondition(PregnancyID, HealthConditionID, CommentThreadID)
        End Function
        
        Public Sub DeleteAllPregnancyNutritionRelatedHealthConditions(ByVal PregnancyID As Integer) Implements FamilyDataService.IFamilyDataService.DeleteAllPregnancyNutritionRelatedHealthConditions
            MyBase.Channel.DeleteAllPregnancyNutritionRelatedHealthConditions(PregnancyID)
        End Sub
        
        ''' <summary>
        ''' Unlike the health condition calls, this takes no comment thread, only the pregnancy ID
        ''' and the medication ID, in that order.
        ''' </summary>
        Public Function AddPregnancyLaborMedication(ByVal PregnancyID As Integer, ByVal LaborMedicationID As Integer) As Integer Implements FamilyDataService.IFamilyDataService.AddPregnancyLaborMedication
            Return MyBase.Channel.AddPregnancyLaborMedication(PregnancyID, LaborMedicationID)
        End Function
        
        Public Sub DeleteAllPregnancyLaborMedications(ByVal PregnancyID As Integer) Implements FamilyDataService.IFamilyDataService.DeleteAllPregnancyLaborMedications
            MyBase.Channel.DeleteAllPregnancyLaborMedications(PregnancyID)
        End Sub
        
        ''' <summary>
        ''' Takes no pregnancy or child ID. Any association comes from fields inside the object or
        ''' from the separate Link calls for a pregnancy or a child.
        ''' </summary>
        Public Function AddPregnancyOutcome(ByVal PregnancyOutcome As Crossroads.Model.PregnancyOutcome) As Integer Implements FamilyDataService.IFamilyDataService.AddPregnancyOutcome
            Return MyBase.Channel.AddPregnancyOutcome(PregnancyOutcome)
        End Function
        
        ''' <summary>
        ''' Keyed only by the outcome's ID. Whether existing links to it are affected is decided by
        ''' the service.
        ''' </summary>
        Public Sub RemovePregnancyOutcome(ByVal PregnancyOutcomeID As Integer) Implements FamilyDataService.IFamilyDataService.RemovePregnancyOutcome
            MyBase.Channel.RemovePregnancyOutcome(PregnancyOutcomeID)
        End Sub
        
        Public Sub LinkPregnancyOutcomeForPregnancy(ByVal PregnancyID As Integer, ByVal PregnancyOutcomeID As Integer) Implements FamilyDataService.IFamilyDataService.LinkPregnancyOutcomeForPregnancy
            MyBase.Channel.LinkPregnancyOutcomeForPregnancy(PregnancyID, PregnancyOutcomeID)
        End Sub
        
        ''' <summary>
        ''' The two trailing Booleans sit side by side, so passing them in the wrong order still
        ''' compiles. Named arguments at the call site, such as UnlinkDyadFromChildHealth:=False,
        ''' make the intent visible.
        ''' </summary>
        Public Sub UnlinkPregnancyOutcomeForPregnancy(ByVal PregnancyID As Integer, ByVal PregnancyOutcomeID As Integer, ByVal CanBeAutoDYADLinked As Boolean, ByVal UnlinkDyadFromChildHealth As Boolean) Implements FamilyDataService.IFamilyDataService.UnlinkPregnancyOutcomeForPregnancy
            MyBase.Channel.UnlinkPregnancyOutcomeForPregnancy(PregnancyID, PregnancyOutcomeID, CanBeAutoDYADLinked, UnlinkDyadFromChildHealth)
        End Sub
        
        ''' <summary>
        ''' WeeksGestation is Nullable: Nothing sends an absent value, which differs from sending 0
        ''' weeks.
        ''' </summary>
        Public Sub UpdatePregnancyOutcomeGestationalAge(ByVal PregnancyOutcomeID As Integer, ByVal WeeksGestation As System.Nullable(Of Integer)) Implements FamilyDataService.IFamilyDataService.UpdatePregnancyOutcomeGestationalAge
            MyBase.Channel.UpdatePregnancyOutcomeGestationalAge(PregnancyOutcomeID, WeeksGestation)
        End Sub
        
        ''' <summary>
        ''' The parameter name states grams, and nothing here converts units. A weight held in
        ''' pounds must be converted first; for example, 7.5 lb becomes about 3401.94 grams.
        ''' </summary>
        Public Sub UpdatePregnancyWeightAtDelivery(ByVal PregnancyId As Integer, ByVal WeightAtDeliveryInGrams As Decimal) Implements FamilyDataService.IFamilyDataService.UpdatePregnancyWeightAtDelivery
            MyBase.Channel.UpdatePregnancyWeightAtDelivery(PregnancyId, WeightAtDeliveryInGrams)
        End Sub
        
        ''' <summary>
        ''' Returns a new List built from the reply each time, so adding to or removing from it
        ''' changes nothing on the service.
        ''' </summary>
        Public Function GetAllPregnancies(ByVal WomanID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Pregnancy) Implements FamilyDataService.IFamilyDataService.GetAllPregnancies
            Return MyBase.Channel.GetAllPregnancies(WomanID)
        End Function
        
        ''' <summary>
        ''' Only DeliveryDate is sent. All the filtering the name describes runs on the service.
        ''' </summary>
        Public Function GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren(ByVal DeliveryDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Woman) Implements FamilyDataService.IFamilyDataService.GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren
            Return MyBase.Channel.GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren(DeliveryDate)
        End Function
        
        Public Function GetPregnancyOutcomes(ByVal PregnancyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PregnancyOutcome) Implements FamilyDataService.IFamilyDataService.GetPregnancyOutcomes
            Return MyBase.Channel.GetPregnancyOutcomes(PregnancyID)
        End Function
        
        ''' <summary>
        ''' The old and new clinic IDs are both Integers, in old-then-new order, and reversing them
        ''' compiles. CommentThreadID may be Nothing to send no thread.
        ''' </summary>
        Public Function TransferClinic(ByVal FamilyID As Integer, ByVal OldClinicID As Integer, ByVal NewClinicID As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Boolean Implements FamilyDataService.IFamilyDataService.TransferClinic
            Return MyBase.Channel.TransferClinic(FamilyID, OldClinicID, NewClinicID, CommentThreadID)
        End Function
        
        ''' <summary>
        ''' The individual ID list is serialized in full with the request. An empty list or Nothing
        ''' is forwarded as given, and the service decides what either means.
        ''' </summary>
        Public Function TransferFamily(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal OldFamilyID As Integer, ByVal NewFamilyID As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Boolean Implements FamilyDataService.IFamilyDataService.TransferFamily
            Return MyBase.Channel.TransferFamily(IndividualIDs, OldFamilyID, NewFamilyID, CommentThreadID)
        End Function
        
        Public Function GetFamilyTransferClinic(ByVal FamilyID As Integer) As Crossroads.Model.TransferLogClinic Implements FamilyDataService.IFamilyDataService.GetFamilyTransferClinic
            Return MyBase.Channel.GetFamilyTransferClinic(FamilyID)
        End Function
        
        ''' <summary>
        ''' Shares the IndividualIDs list shape with TransferFamily, so the same list can be passed
        ''' to both.
        ''' </summary>
        Public Function SoftDeleteParticipationDuringTransfer(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal ParticipationMonthID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.SoftDeleteParticipationDuringTransfer
            Return MyBase.Channel.SoftDeleteParticipationDuringTransfer(IndividualIDs, ParticipationMonthID)
        End Function
        
        ''' <summary>
        ''' Encoding runs on the service, so even a short string needs a working channel and costs a
        ''' round trip. The returned bytes are not checked locally.
        ''' </summary>
        Public Function DataEncode(ByVal EncodeMe As String) As Byte() Implements FamilyDataService.IFamilyDataService.DataEncode
            Return MyBase.Channel.DataEncode(EncodeMe)
        End Function
        
        ''' <summary>
        ''' The whole byte array is serialized into the request, so large arrays count against the
        ''' binding's message size quota. The returned string comes back unchanged.
        ''' </summary>
        Public Function DataDecode(ByVal DecodeMe() As Byte) As String Implements FamilyDataService.IFamilyDataService.DataDecode
            Return MyBase.Channel.DataDecode(DecodeMe)
        End Function
        
        Public Function GetFamilyHeaderDetails(ByVal FamilyID As Integer) As Crossroads.Model.FamilyHeaderDetails Implements FamilyDataService.IFamilyDataService.GetFamilyHeaderDetails
            Return MyBase.Channel.GetFamilyHeaderDetails(FamilyID)
        End Function
        
        ''' <summary>
        ''' The proxy keeps nothing between calls, so comparing this value with one read earlier, to
        ''' spot a change, has to be done by the caller with the value it stored.
        ''' </summary>
        Public Function GetFamilyTimeStamp(ByVal FamilyID As Integer) As Date Implements FamilyDataService.IFamilyDataService.GetFamilyTimeStamp
            Return MyBase.Channel.GetFamilyTimeStamp(FamilyID)
        End Function
        
        ''' <summary>
        ''' Same as the family timestamp but keyed by child. Each call is a separate round trip, so
        ''' reading several timestamps is not atomic.
        ''' </summary>
        Public Function GetChildTimeStamp(ByVal ChildID As Integer) As Date Implements FamilyDataService.IFamilyDataService.GetChildTimeStamp
            Return MyBase.Channel.GetChildTimeStamp(ChildID)
        End Function
        
        Public Function GetWomanTimeStamp(ByVal WomanID As Integer) As Date Implements FamilyDataService.IFamilyDataService.GetWomanTimeStamp
            Return MyBase.Channel.GetWomanTimeStamp(WomanID)
        End Function
        
        Public Function GetFamily(ByVal FamilyID As Integer) As Crossroads.Model.Family Implements FamilyDataService.IFamilyDataService.GetFamily
            Return MyBase.Channel.GetFamily(FamilyID)
        End Function
        
        ''' <summary>
        ''' Has the same signature as GetAllFamiliesWithIDs. This proxy cannot tell the two apart,
        ''' and any difference between them lies entirely in the service.
        ''' </summary>
        Public Function GetMultipleFamilies(ByVal FamilyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Family) Implements FamilyDataService.IFamilyDataService.GetMultipleFamilies
            Return MyBase.Channel.GetMultipleFamilies(FamilyIDs)
        End Function
        
        ''' <summary>
        ''' FamilyID is a String here, unlike the Integer FamilyID most other methods take, so it is
        ''' sent as text exactly as the caller supplied it.
        ''' </summary>
        Public Function LookupFamilies(ByVal FamilyID As String, ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Crossroads.Model.Family) Implements FamilyDataService.IFamilyDataService.LookupFamilies
            Return MyBase.Channel.LookupFamilies(FamilyID, FirstName, LastName)
        End Function
        
        ''' <summary>
        ''' Searches by three strings, username first. GetWICStaff returns the same AppUser type
        ''' with no filter at all.
        ''' </summary>
        Public Function LookupWICStaff(ByVal Username As String, ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements FamilyDataService.IFamilyDataService.LookupWICStaff
            Return MyBase.Channel.LookupWICStaff(Username, FirstName, LastName)
        End Function
        
        Public Function GetFamilyByWICID(ByVal WICID As String) As Crossroads.Model.Family Implements FamilyDataService.IFamilyDataService.GetFamilyByWICID
            Return MyBase.Channel.GetFamilyByWICID(WICID)
        End Function
        
        Public Function GetParentGuardian1FullName(ByVal FamilyID As Integer) As String Implements FamilyDataService.IFamilyDataService.GetParentGuardian1FullName
            Return MyBase.Channel.GetParentGuardian1FullName(FamilyID)
        End Function
        
        Public Function GetFamilyWICID(ByVal FamilyID As Integer) As String Implements FamilyDataService.IFamilyDataService.GetFamilyWICID
            Return MyBase.Channel.GetFamilyWICID(FamilyID)
        End Function
        
        ''' <summary>
        ''' Mirrors GetFamilyWICID in signature, taking a string and returning an Integer, so a
        ''' round trip through both should bring back the starting family ID if the service keeps
        ''' them consistent.
        ''' </summary>
        Public Function GetFamilyIDByWicID(ByVal wicID As String) As Integer Implements FamilyDataService.IFamilyDataService.GetFamilyIDByWicID
            Return MyBase.Channel.GetFamilyIDByWicID(wicID)
        End Function
        
        Public Function GetFamilyByAppUserID(ByVal AppUserID As Integer) As Crossroads.Model.Family Implements FamilyDataService.IFamilyDataService.GetFamilyByAppUserID
            Return MyBase.Channel.GetFamilyByAppUserID(AppUserID)
        End Function
        
        ''' <summary>
        ''' AppUserName is ByRef, so the value carried by the reply replaces the caller's variable.
        ''' Read it only after the call returns, and alongside the Boolean, since the two come from
        ''' the same reply.
        ''' </summary>
        Public Function IsFamilyAssociatedWithAppUser(ByVal FamilyID As Integer, ByRef AppUserName As String) As Boolean Implements FamilyDataService.IFamilyDataService.IsFamilyAssociatedWithAppUser
            Return MyBase.Channel.IsFamilyAssociatedWithAppUser(FamilyID, AppUserName)
        End Function
        
        Public Function GetFamilyByIndividualId(ByVal IndividualId As Integer) As Crossroads.Model.Family Implements FamilyDataService.IFamilyDataService.GetFamilyByIndividualId
            Return MyBase.Channel.GetFamilyByIndividualId(IndividualId)
        End Function
        
        Public Function GetParentGuardianCareTaker(ByVal PGCID As Integer) As Crossroads.Model.ParentGuardianCareTaker Implements FamilyDataService.IFamilyDataService.GetParentGuardianCareTaker
            Return MyBase.Channel.GetParentGuardianCareTaker(PGCID)
        End Function
        
        Public Function GetAddress(ByVal AddressID As Integer) As Crossroads.Model.Address Implements FamilyDataService.IFamilyDataService.GetAddress
            Return MyBase.Channel.GetAddress(AddressID)
        End Function
        
        ''' <summary>
        ''' One Boolean chooses between the two kinds of address. UpdateAddress takes the same flag,
        ''' so both calls select an address the same way.
        ''' </summary>
        Public Function GetCurrentAddress(ByVal FamilyID As Integer, ByVal IsMailingAddress As Boolean) As Crossroads.Model.Address Implements FamilyDataService.IFamilyDataService.GetCurrentAddress
            Return MyBase.Channel.GetCurrentAddress(FamilyID, IsMailingAddress)
        End Function
        
        Public Function GetProxy(ByVal ProxyID As Integer) As Crossroads.Model.Proxy Implements FamilyDataService.IFamilyDataService.GetProxy
            Return MyBase.Channel.GetProxy(ProxyID)
        End Function
        
        Public Function GetTelephone(ByVal PhoneID As Integer) As Crossroads.Model.Phone Implements FamilyDataService.IFamilyDataService.GetTelephone
            Return MyBase.Channel.GetTelephone(PhoneID)
        End Function
        
        ''' <summary>
        ''' Takes a family ID even though it concerns individuals, so a single timestamp covers the
        ''' whole set returned by GetIndividuals for that family.
        ''' </summary>
        Public Function GetIndividualsTimeStamp(ByVal FamilyID As Integer) As Date Implements FamilyDataService.IFamilyDataService.GetIndividualsTimeStamp
            Return MyBase.Channel.GetIndividualsTimeStamp(FamilyID)
        End Function
        
        Public Function GetIndividuals(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements FamilyDataService.IFamilyDataService.GetIndividuals
            Return MyBase.Channel.GetIndividuals(FamilyID)
        End Function
        
        Public Function GetIndividualFullName(ByVal IndividualID As Integer) As String Implements FamilyDataService.IFamilyDataService.GetIndividualFullName
            Return MyBase.Channel.GetIndividualFullName(IndividualID)
        End Function
        
        ''' <summary>
        ''' Month and Year are both Integers, so calling this as (id, year, month) still builds and
        ''' sends the year as the month. The three count calls share this argument order.
        ''' </summary>
        Public Function GetEnrolleeCountByStateAgencyAndMonth(ByVal StateAgencyID As Integer, ByVal Month As Integer, ByVal Year As Integer) As Integer Implements FamilyDataService.IFamilyDataService.GetEnrolleeCountByStateAgencyAndMonth
            Return MyBase.Channel.GetEnrolleeCountByStateAgencyAndMonth(StateAgencyID, Month, Year)
        End Function
        
        ''' <summary>
        ''' Same argument order as the state agency count: the agency ID, then Month, then Year.
        ''' </summary>
        Public Function GetEnrolleeCountByLocalAgencyAndMonth(ByVal LocalAgencyID As Integer, ByVal Month As Integer, ByVal Year As Integer) As Integer Implements FamilyDataService.IFamilyDataService.GetEnrolleeCountByLocalAgencyAndMonth
            Return MyBase.Channel.GetEnrolleeCountByLocalAgencyAndMonth(LocalAgencyID, Month, Year)
        End Function
        
        ''' <summary>
        ''' Same argument order as the other two count calls, applied to a single clinic.
        ''' </summary>
        Public Function GetEnrolleeCountByClinicAndMonth(ByVal ClinicID As Integer, ByVal Month As Integer, ByVal Year As Integer) As Integer Implements FamilyDataService.IFamilyDataService.GetEnrolleeCountByClinicAndMonth
            Return MyBase.Channel.GetEnrolleeCountByClinicAndMonth(ClinicID, Month, Year)
        End Function
        
        ''' <summary>
        ''' SampleLevel is free text, so a misspelled level compiles and is judged only by the
        ''' service, alongside the location ID.
        ''' </summary>
        Public Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList) Implements FamilyDataService.IFamilyDataService.GetSurveyDistributionList
            Return MyBase.Channel.GetSurveyDistributionList(SampleLevel, SampleLevelLocationID)
        End Function
        
        ''' <summary>
        ''' Seven ByRef parameters carry values back: WicID, both guardian IDs, the caretaker ID,
        ''' both proxy IDs and the telephone ID list are each assigned from the reply, replacing
        ''' whatever the caller passed in. The Integer result is returned separately, so one call
        ''' yields eight values in total.
        ''' </summary>
        Public Function CreateFamily(ByVal FamilyObj As Crossroads.Model.Family, ByRef WicID As String, ByRef ParentGuardian1ID As Integer, ByRef ParentGuardian2ID As Integer, ByRef CareTakerID As Integer, ByRef Proxy1ID As Integer, ByRef Proxy2ID As Integer, ByRef TelephoneIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements FamilyDataService.IFamilyDataService.CreateFamily
            Return MyBase.Channel.CreateFamily(FamilyObj, WicID, ParentGuardian1ID, ParentGuardian2ID, CareTakerID, Proxy1ID, Proxy2ID, TelephoneIDs)
        End Function
        
        ''' <summary>
        ''' Takes one data object and returns a response object rather than an ID. Any identifiers
        ''' the caller needs have to be read from that response.
        ''' </summary>
        Public Function CreateFamilyFromPhalcon(ByVal FamilyData As Crossroads.Model.PhalconFamilyData) As Crossroads.Model.PhalconNewFamilyDataResponse Implements FamilyDataService.IFamilyDataService.CreateFamilyFromPhalcon
            Return MyBase.Channel.CreateFamilyFromPhalcon(FamilyData)
        End Function
        
        ''' <summary>
        ''' Returns a String produced by the service for the given clinic. Nothing here reserves or
        ''' caches it between calls.
        ''' </summary>
        Public Function GetUniqueFamilyID(ByVal ClinicID As Integer) As String Implements FamilyDataService.IFamilyDataService.GetUniqueFamilyID
            Return MyBase.Channel.GetUniqueFamilyID(ClinicID)
        End Function
        
        ''' <summary>
        ''' The UpdatePhoneNumbers flag is forwarded untouched, and its effect lives in the service.
        ''' UpdateTelephones is a separate call that deals with phones alone.
        ''' </summary>
        Public Function UpdateFamily(ByVal FamilyObj As Crossroads.Model.Family, ByVal UpdatePhoneNumbers As Boolean) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamily
            Return MyBase.Channel.UpdateFamily(FamilyObj, UpdatePhoneNumbers)
        End Function
        
        Public Function UpdateFamilyFromPhalcon(ByVal FamilyData As Crossroads.Model.PhalconFamilyData) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyFromPhalcon
            Return MyBase.Channel.UpdateFamilyFromPhalcon(FamilyData)
        End Function
        
        ''' <summary>
        ''' Returns an Integer and also fills ParticipantID through ByRef, so a single call hands
        ''' back two values of different types.
        ''' </summary>
        Public Function AddChild(ByVal FamilyID As Integer, ByVal Child As Crossroads.Model.Child, ByRef ParticipantID As String) As Integer Implements FamilyDataService.IFamilyDataService.AddChild
            Return MyBase.Channel.AddChild(FamilyID, Child, ParticipantID)
        End Function
        
        ''' <summary>
        ''' Same shape as AddChild: the family ID, then the object, with ParticipantID returned
        ''' through ByRef.
        ''' </summary>
        Public Function AddWoman(ByVal FamilyID As Integer, ByVal Woman As Crossroads.Model.Woman, ByRef ParticipantID As String) As Integer Implements FamilyDataService.IFamilyDataService.AddWoman
            Return MyBase.Channel.AddWoman(FamilyID, Woman, ParticipantID)
        End Function
        
        ''' <summary>
        ''' Sends the whole applicant list in one request and receives one response list back. How
        ''' the two lists line up with each other is up to the service.
        ''' </summary>
        Public Function AddIndividualsWithApplication(ByVal NewApplicants As System.Collections.Generic.List(Of Crossroads.Model.NewApplicant)) As System.Collections.Generic.List(Of Crossroads.Model.NewApplicantResponse) Implements FamilyDataService.IFamilyDataService.AddIndividualsWithApplication
            Return MyBase.Channel.AddIndividualsWithApplication(NewApplicants)
        End Function
        
        ''' <summary>
        ''' Takes a ParentGuardianCareTaker, the same type that AddCareTaker and
        ''' UpdateParentGuardian use, so the operation name alone decides which role the object
        ''' fills.
        ''' </summary>
        Public Function AddParentGaurdian2(ByVal FamilyID As Integer, ByVal ParentGuardian2 As Crossroads.Model.ParentGuardianCareTaker) As Integer Implements FamilyDataService.IFamilyDataService.AddParentGaurdian2
            Return MyBase.Channel.AddParentGaurdian2(FamilyID, ParentGuardian2)
        End Function
        
        Public Function AddCareTaker(ByVal FamilyID As Integer, ByVal CareTaker As Crossroads.Model.ParentGuardianCareTaker) As Integer Implements FamilyDataService.IFamilyDataService.AddCareTaker
            Return MyBase.Channel.AddCareTaker(FamilyID, CareTaker)
        End Function
        
        ''' <summary>
        ''' Same signature as AddMailingAddress. Only the operation name separates the two kinds of
        ''' address.
        ''' </summary>
        Public Function AddPhysicalAddress(ByVal FamilyID As Integer, ByVal Address As Crossroads.Model.Address) As Integer Implements FamilyDataService.IFamilyDataService.AddPhysicalAddress
            Return MyBase.Channel.AddPhysicalAddress(FamilyID, Address)
        End Function
        
        Public Function AddMailingAddress(ByVal FamilyID As Integer, ByVal Address As Crossroads.Model.Address) As Integer Implements FamilyDataService.IFamilyDataService.AddMailingAddress
            Return MyBase.Channel.AddMailingAddress(FamilyID, Address)
        End Function
        
        ''' <summary>
        ''' One operation serves both insert and update. The returned Integer is the service's
        ''' result for that single phone.
        ''' </summary>
        Public Function AddOrUpdateTelephone(ByVal FamilyID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Integer Implements FamilyDataService.IFamilyDataService.AddOrUpdateTelephone
            Return MyBase.Channel.AddOrUpdateTelephone(FamilyID, Telephone)
        End Function
        
        Public Function UpdateFamilyDetailsOnSaveNewParticipants(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyDetailsOnSaveNewParticipants
            Return MyBase.Channel.UpdateFamilyDetailsOnSaveNewParticipants(FamilyID)
        End Function
        
        ''' <summary>
        ''' Seventeen positional arguments, five of them Booleans, with IsInterpreterNeeded beside
        ''' IsSignLanguageInterpreterNeeded and IsFoster beside IsProxyRefused. Swapping a
        ''' neighbouring pair compiles, so named arguments are the only protection at the call site.
        ''' CommentThreadID may be Nothing.
        ''' </summary>
        Public Function UpdateBasicInfo(ByVal FamilyID As Integer, ByVal WicId As String, ByVal HomelessStatus As Crossroads.Model.Lookup.HomelessStatus, ByVal MigrantStatus As Crossroads.Model.Lookup.MigrantStatus, ByVal MilitaryStatus As Crossroads.Model.Lookup.MilitaryStatus, ByVal EmailAddress As String, ByVal IsConfidentiality As Boolean, ByVal LanguageRead As Crossroads.Model.Lookup.LanguageRead, ByVal LanguageSpoken As Crossroads.Model.Lookup.LanguageSpoken, ByVal IsInterpreterNeeded As Boolean, ByVal IsSignLanguageInterpreterNeeded As Boolean, ByVal VoterRegistration As Crossroads.Model.Lookup.VoterRegistration, ByVal ResidenceProof As Crossroads.Model.Lookup.ResidenceProof, ByVal IsFoster As Boolean, ByVal IsProxyRefused As Boolean, ByVal CommentThreadID As System.Nullable(Of Integer), ByVal PreferredMethodOfContact As Crossroads.Model.Lookup.PreferredMethodOfContact) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateBasicInfo
            Return MyBase.Channel.UpdateBasicInfo(FamilyID, WicId, HomelessStatus, MigrantStatus, MilitaryStatus, EmailAddress, IsConfidentiality, LanguageRead, LanguageSpoken, IsInterpreterNeeded, IsSignLanguageInterpreterNeeded, VoterRegistration, ResidenceProof, IsFoster, IsProxyRefused, CommentThreadID, PreferredMethodOfContact)
        End Function
        
        Public Function UpdateParentGuardian(ByVal ParentGuardianObj As Crossroads.Model.ParentGuardianCareTaker) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateParentGuardian
            Return MyBase.Channel.UpdateParentGuardian(ParentGuardianObj)
        End Function
        
        ''' <summary>
        ''' Uses the same IsMailingAddress flag as GetCurrentAddress, between the family ID and the
        ''' address object. It returns an Integer rather than a Boolean.
        ''' </summary>
        Public Function UpdateAddress(ByVal FamilyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Crossroads.Model.Address) As Integer Implements FamilyDataService.IFamilyDataService.UpdateAddress
            Return MyBase.Channel.UpdateAddress(FamilyID, IsMailingAddress, Address)
        End Function
        
        ''' <summary>
        ''' The list is serialized in its current order, so a position-based value such as
        ''' PrimaryTelephoneIndex refers to that order, and reordering the list after choosing the
        ''' index changes which entry it points at. TelephoneIDs is ByRef and is replaced with the
        ''' IDs the reply carries.
        ''' </summary>
        Public Function UpdateTelephones(ByVal FamilyID As Integer, ByVal Telephones As System.Collections.Generic.List(Of Crossroads.Model.Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateTelephones
            Return MyBase.Channel.UpdateTelephones(FamilyID, Telephones, PrimaryTelephoneIndex, TelephoneIDs)
        End Function
        
        ''' <summary>
        ''' Takes a phone ID, not a list position, unlike the index passed to UpdateTelephones.
        ''' </summary>
        Public Function UpdatePrimaryTelephone(ByVal FamilyID As Integer, ByVal PhoneID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UpdatePrimaryTelephone
            Return MyBase.Channel.UpdatePrimaryTelephone(FamilyID, PhoneID)
        End Function
        
        Public Function UpdateProxy(ByVal ProxyObj As Crossroads.Model.Proxy) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateProxy
            Return MyBase.Channel.UpdateProxy(ProxyObj)
        End Function
        
        ''' <summary>
        ''' Takes only the family ID. Which record is removed is resolved by the service.
        ''' </summary>
        Public Function DeleteParentGuardian2(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteParentGuardian2
            Return MyBase.Channel.DeleteParentGuardian2(FamilyID)
        End Function
        
        Public Function DeleteCareTaker(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteCareTaker
            Return MyBase.Channel.DeleteCareTaker(FamilyID)
        End Function
        
        Public Function DeletePhysicalAddress(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeletePhysicalAddress
            Return MyBase.Channel.DeletePhysicalAddress(FamilyID)
        End Function
        
        Public Function DeleteMailingAddress(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteMailingAddress
            Return MyBase.Channel.DeleteMailingAddress(FamilyID)
        End Function
        
        ''' <summary>
        ''' Removes a single phone by ID. DeleteTelephones below takes a list of IDs for the same
        ''' family in one call.
        ''' </summary>
        Public Function DeleteTelephone(ByVal FamilyID As Integer, ByVal PhoneID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteTelephone
            Return MyBase.Channel.DeleteTelephone(FamilyID, PhoneID)
        End Function
        
        ''' <summary>
        ''' The whole ID list travels in one request, so the removal needs one round trip however
        ''' many phones are listed.
        ''' </summary>
        Public Function DeleteTelephones(ByVal FamilyID As Integer, ByVal PhoneIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteTelephones
            Return MyBase.Channel.DeleteTelephones(FamilyID, PhoneIDs)
        End Function
        
        ''' <summary>
        ''' The two proxies have separate delete calls, each keyed only by family. This matches the
        ''' Boolean on GetFamilyProxyActivation, which can likewise address just two proxies.
        ''' </summary>
        Public Function DeleteProxy1(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteProxy1
            Return MyBase.Channel.DeleteProxy1(FamilyID)
        End Function
        
        Public Function DeleteProxy2(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteProxy2
            Return MyBase.Channel.DeleteProxy2(FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean unchanged. Related records held elsewhere are not touched
        ''' by this proxy.
        ''' </summary>
        Public Function DeleteFamily(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.DeleteFamily
            Return MyBase.Channel.DeleteFamily(FamilyID)
        End Function
        
        ''' <summary>
        ''' This and GetIndividualParticipantIDByID form an inverse pair: a String goes in and an
        ''' Integer comes out here, and the reverse below.
        ''' </summary>
        Public Function GetIndividualIDByParticipantID(ByVal ParticipantID As String) As Integer Implements FamilyDataService.IFamilyDataService.GetIndividualIDByParticipantID
            Return MyBase.Channel.GetIndividualIDByParticipantID(ParticipantID)
        End Function
        
        Public Function GetIndividualParticipantIDByID(ByVal IndividualID As Integer) As String Implements FamilyDataService.IFamilyDataService.GetIndividualParticipantIDByID
            Return MyBase.Channel.GetIndividualParticipantIDByID(IndividualID)
        End Function
        
        ''' <summary>
        ''' Has the same signature as GetIndividualorNothingByParticipantId. How each one behaves
        ''' when nothing matches is decided by the service, not here.
        ''' </summary>
        Public Function GetIndividualByParticipantId(ByVal participantId As String) As Crossroads.Model.Individual Implements FamilyDataService.IFamilyDataService.GetIndividualByParticipantId
            Return MyBase.Channel.GetIndividualByParticipantId(participantId)
        End Function
        
        Public Function GetIndividual(ByVal IndividualID As Integer) As Crossroads.Model.Individual Implements FamilyDataService.IFamilyDataService.GetIndividual
            Return MyBase.Channel.GetIndividual(IndividualID)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the full list in one reply, so the size of the reply
        ''' grows with the data on the service.
        ''' </summary>
        Public Function GetAllMedicalDocumentationPhysician() As System.Collections.Generic.List(Of Crossroads.Model.MedicalDocumentationPhysician) Implements FamilyDataService.IFamilyDataService.GetAllMedicalDocumentationPhysician
            Return MyBase.Channel.GetAllMedicalDocumentationPhysician
        End Function
        
        Public Function GetAllFamiliesWithIDs(ByVal familyIds As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Family) Implements FamilyDataService.IFamilyDataService.GetAllFamiliesWithIDs
            Return MyBase.Channel.GetAllFamiliesWithIDs(familyIds)
        End Function
        
        ''' <summary>
        ''' Returns every individual in one message. A large result can exceed the binding's
        ''' MaxReceivedMessageSize, and the channel then throws instead of returning a partial list.
        ''' </summary>
        Public Function GetAllIndividuals() As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements FamilyDataService.IFamilyDataService.GetAllIndividuals
            Return MyBase.Channel.GetAllIndividuals
        End Function
        
        ''' <summary>
        ''' Five Strings and one Date, sent in the order shown. Swapping Address and ZipCode, or any
        ''' two of the strings, still compiles.
        ''' </summary>
        Public Function FindDuplicates(ByVal FirstName As String, ByVal LastName As String, ByVal DateOfBirth As Date, ByVal Address As String, ByVal ZipCode As String, ByVal SSN As String) As System.Collections.Generic.List(Of Crossroads.Model.IndividualDuplicateSearchResult) Implements FamilyDataService.IFamilyDataService.FindDuplicates
            Return MyBase.Channel.FindDuplicates(FirstName, LastName, DateOfBirth, Address, ZipCode, SSN)
        End Function
        
        ''' <summary>
        ''' Each returned Tuple holds two Integers with no field names. Which item is the clinic and
        ''' which is the other value is fixed only by the service, since Item1 and Item2 carry no
        ''' labels.
        ''' </summary>
        Public Function GetActiveTelehealthFamiliesPerClinic(ByVal ClinicId As System.Collections.Generic.IList(Of Integer)) As System.Collections.Generic.IList(Of System.Tuple(Of Integer, Integer)) Implements FamilyDataService.IFamilyDataService.GetActiveTelehealthFamiliesPerClinic
            Return MyBase.Channel.GetActiveTelehealthFamiliesPerClinic(ClinicId)
        End Function
        
        ''' <summary>
        ''' Twenty-three positional arguments: four leading Booleans, and a run of seven Strings
        ''' from WicCategory to MedicaidNumber in which any two can be swapped without a compile
        ''' error. DateOfBirth is Nullable, so Nothing sends no date. SearchLocationOption is a
        ''' Short, so an Integer variable needs CShort under Option Strict.
        ''' </summary>
        Public Function GetSearchResults(ByVal IsParentGuardianSearch As Boolean, ByVal IsIndividualSearch As Boolean, ByVal IsCaretakerSearch As Boolean, ByVal IsProxySearch As Boolean, ByVal FirstName As String, ByVal IsFirstNameExact As Boolean, ByVal LastName As String, ByVal IsLastNameExact As Boolean, ByVal MiddleInitial As String, ByVal DateOfBirth As System.Nullable(Of Date), ByVal IsDateOfBirthExact As Boolean, ByVal WicCategory As String, ByVal ParticipantID As String, ByVal TelephoneNumber As String, ByVal AliasName As String, ByVal FamilyWicID As String, ByVal SSN As String, ByVal MedicaidNumber As String, ByVal SearchLocationOption As Short, ByVal SearchLocationID As Integer, ByVal IsOnlineSearch As Boolean, ByVal EBTCardNumber As String, ByVal ShowActive As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FamilySearch_Result) Implements FamilyDataService.IFamilyDataService.GetSearchResults
            Return MyBase.Channel.GetSearchResults(IsParentGuardianSearch, IsIndividualSearch, IsCaretakerSearch, IsProxySearch, FirstName, IsFirstNameExact, LastName, IsLastNameExact, MiddleInitial, DateOfBirth, IsDateOfBirthExact, WicCategory, ParticipantID, TelephoneNumber, AliasName, FamilyWicID, SSN, MedicaidNumber, SearchLocationOption, SearchLocationID, IsOnlineSearch, EBTCardNumber, ShowActive)
        End Function
        
        ''' <summary>
        ''' Three of the four arguments are Integers or a flag tied to a clinic. IssuanceDay and
        ''' SelectedClinicID are adjacent Integers, so swapping them compiles.
        ''' </summary>
        Public Function UpdateFamilyIssuanceDay(ByVal FamilyID As Integer, ByVal IssuanceDay As Integer, ByVal SelectedClinicID As Integer, ByVal IsDisconnected As Boolean) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyIssuanceDay
            Return MyBase.Channel.UpdateFamilyIssuanceDay(FamilyID, IssuanceDay, SelectedClinicID, IsDisconnected)
        End Function
        
        ''' <summary>
        ''' The frequency is passed as an ID rather than a lookup object, so an unknown ID is caught
        ''' only by the service.
        ''' </summary>
        Public Function UpdateFamilyIssuanceFrequency(ByVal FamilyID As Integer, ByVal IssuanceFrequencyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyIssuanceFrequency
            Return MyBase.Channel.UpdateFamilyIssuanceFrequency(FamilyID, IssuanceFrequencyID)
        End Function
        
        ''' <summary>
        ''' Mode is free text, so an unexpected value compiles and is judged only remotely. ClinicId
        ''' is Nullable, and Nothing sends no clinic.
        ''' </summary>
        Public Function UpdateOnlineFamilyStatusAndClinic(ByVal FamilyID As Integer, ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal Mode As String, ByVal IsClinicDiferrent As Boolean, ByVal ClinicId As System.Nullable(Of Integer)) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateOnlineFamilyStatusAndClinic
            Return MyBase.Channel.UpdateOnlineFamilyStatusAndClinic(FamilyID, IndividualIDs, Mode, IsClinicDiferrent, ClinicId)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the full lookup list each time. Nothing is cached here,
        ''' so repeated calls repeat the round trip.
        ''' </summary>
        Public Function GetAllFormulaGivenAmount() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FormulaGivenAmount) Implements FamilyDataService.IFamilyDataService.GetAllFormulaGivenAmount
            Return MyBase.Channel.GetAllFormulaGivenAmount
        End Function
        
        ''' <summary>
        ''' Has the same signature as GetIndividualByParticipantId, and any difference between the
        ''' two lies in the service.
        ''' </summary>
        Public Function GetIndividualorNothingByParticipantId(ByVal participantId As String) As Crossroads.Model.Individual Implements FamilyDataService.IFamilyDataService.GetIndividualorNothingByParticipantId
            Return MyBase.Channel.GetIndividualorNothingByParticipantId(participantId)
        End Function
        
        ''' <summary>
        ''' A Boolean rather than a proxy number selects the record, so only two proxies per family
        ''' can be reached through this call.
        ''' </summary>
        Public Function GetFamilyProxyActivation(ByVal _FamilyID As Integer, ByVal _IsProxy1 As Boolean) As Crossroads.Model.FamilyProxyActivation Implements FamilyDataService.IFamilyDataService.GetFamilyProxyActivation
            Return MyBase.Channel.GetFamilyProxyActivation(_FamilyID, _IsProxy1)
        End Function
        
        ''' <summary>
        ''' Add returns an Integer, while UpdateFamilyProxyActivation returns a Boolean. Both send
        ''' the whole activation object.
        ''' </summary>
        Public Function AddFamilyProxyActivation(ByVal _FamilyProxyActivation As Crossroads.Model.FamilyProxyActivation) As Integer Implements FamilyDataService.IFamilyDataService.AddFamilyProxyActivation
            Return MyBase.Channel.AddFamilyProxyActivation(_FamilyProxyActivation)
        End Function
        
        Public Function UpdateFamilyProxyActivation(ByVal _FamilyProxyActivation As Crossroads.Model.FamilyProxyActivation) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyProxyActivation
            Return MyBase.Channel.UpdateFamilyProxyActivation(_FamilyProxyActivation)
        End Function
        
        ''' <summary>
        ''' Changes only the inactive date of one activation, identified by its ID, rather than
        ''' sending the whole object.
        ''' </summary>
        Public Function UpdateFamilyProxyInactiveDate(ByVal _FamilyProxyActivationID As Integer, ByVal _InactiveDate As Date) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyProxyInactiveDate
            Return MyBase.Channel.UpdateFamilyProxyInactiveDate(_FamilyProxyActivationID, _InactiveDate)
        End Function
        
        ''' <summary>
        ''' Item1 is the Date and Item2 is the String. The tuple carries no field names, so what
        ''' each one means is set by the service.
        ''' </summary>
        Public Function GetFamilyAuditDetails(ByVal FamilyID As Integer) As System.Tuple(Of Date, String) Implements FamilyDataService.IFamilyDataService.GetFamilyAuditDetails
            Return MyBase.Channel.GetFamilyAuditDetails(FamilyID)
        End Function
        
        Public Function UpdateFamilyAuditFields(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateFamilyAuditFields
            Return MyBase.Channel.UpdateFamilyAuditFields(FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns a TransferLogVOC rather than an ID. The argument is sent ByVal and serialized,
        ''' so values the service sets appear only on the returned object, and the caller uses that
        ''' instead of the one it sent.
        ''' </summary>
        Public Function AddorUpdateTransferLogVOC(ByVal TransferLogVOC As Crossroads.Model.TransferLogVOC) As Crossroads.Model.TransferLogVOC Implements FamilyDataService.IFamilyDataService.AddorUpdateTransferLogVOC
            Return MyBase.Channel.AddorUpdateTransferLogVOC(TransferLogVOC)
        End Function
        
        Public Function GetTransferLogVOC(ByVal IndividualID As Integer) As Crossroads.Model.TransferLogVOC Implements FamilyDataService.IFamilyDataService.GetTransferLogVOC
            Return MyBase.Channel.GetTransferLogVOC(IndividualID)
        End Function
        
        ''' <summary>
        ''' Keyed by the record's own ID, while GetTransferLogVOC is keyed by individual. Both are
        ''' Integers, so calling the wrong one compiles.
        ''' </summary>
        Public Function GetTransferLogVOCByID(ByVal ID As Integer) As Crossroads.Model.TransferLogVOC Implements FamilyDataService.IFamilyDataService.GetTransferLogVOCByID
            Return MyBase.Channel.GetTransferLogVOCByID(ID)
        End Function
        
        Public Function GetCaseFile(ByVal CaseFileID As Integer) As Crossroads.Model.CaseFile Implements FamilyDataService.IFamilyDataService.GetCaseFile
            Return MyBase.Channel.GetCaseFile(CaseFileID)
        End Function
        
        ''' <summary>
        ''' Takes an Integer ID, while CreateWICCaseFile takes a String WICID. Both return a
        ''' CaseFile built by the service.
        ''' </summary>
        Public Function CreateStaffCaseFile(ByVal ID As Integer) As Crossroads.Model.CaseFile Implements FamilyDataService.IFamilyDataService.CreateStaffCaseFile
            Return MyBase.Channel.CreateStaffCaseFile(ID)
        End Function
        
        Public Function CreateWICCaseFile(ByVal WICID As String) As Crossroads.Model.CaseFile Implements FamilyDataService.IFamilyDataService.CreateWICCaseFile
            Return MyBase.Channel.CreateWICCaseFile(WICID)
        End Function
        
        Public Function GetWICStaff() As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements FamilyDataService.IFamilyDataService.GetWICStaff
            Return MyBase.Channel.GetWICStaff
        End Function
        
        ''' <summary>
        ''' Two of the five filters are Nullable, and Nothing there sends no value. The three
        ''' Strings are forwarded exactly as given, so an unwanted filter has to be left unset by
        ''' the caller.
        ''' </summary>
        Public Function GetCaseFiles(ByVal CaseFileNumber As String, ByVal CaseFileCreateDate As System.Nullable(Of Date), ByVal CaseFileStatus As String, ByVal WICID As String, ByVal SelectedStaff As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CaseFile) Implements FamilyDataService.IFamilyDataService.GetCaseFiles
            Return MyBase.Channel.GetCaseFiles(CaseFileNumber, CaseFileCreateDate, CaseFileStatus, WICID, SelectedStaff)
        End Function
        
        ''' <summary>
        ''' Identifies the case file by its number as a String, not by the Integer CaseFileID that
        ''' GetCaseFile uses.
        ''' </summary>
        Public Function CloseCaseFile(ByVal CaseFileNumber As String, ByVal CaseFileFinalAssessmentID As Integer, ByVal Comments As String) As Boolean Implements FamilyDataService.IFamilyDataService.CloseCaseFile
            Return MyBase.Channel.CloseCaseFile(CaseFileNumber, CaseFileFinalAssessmentID, Comments)
        End Function
        
        ''' <summary>
        ''' Sends the whole investigation and returns the service's Integer. SaveCaseInvestigator
        ''' follows the same pattern for a single investigator.
        ''' </summary>
        Public Function SaveCaseInvestigation(ByVal _CaseInvestigation As Crossroads.Model.CaseInvestigation) As Integer Implements FamilyDataService.IFamilyDataService.SaveCaseInvestigation
            Return MyBase.Channel.SaveCaseInvestigation(_CaseInvestigation)
        End Function
        
        Public Function SaveCaseInvestigator(ByVal _CaseInvestigator As Crossroads.Model.CaseInvestigator) As Integer Implements FamilyDataService.IFamilyDataService.SaveCaseInvestigator
            Return MyBase.Channel.SaveCaseInvestigator(_CaseInvestigator)
        End Function
        
        Public Function GetCaseInvestigators(ByVal _CaseInvestigationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CaseInvestigator) Implements FamilyDataService.IFamilyDataService.GetCaseInvestigators
            Return MyBase.Channel.GetCaseInvestigators(_CaseInvestigationID)
        End Function
        
        ''' <summary>
        ''' Removes by investigation ID and returns nothing, so a caller learns of failure only
        ''' through an exception.
        ''' </summary>
        Public Sub DeleteCaseInvestigators(ByVal _CaseInvestigationID As Integer) Implements FamilyDataService.IFamilyDataService.DeleteCaseInvestigators
            MyBase.Channel.DeleteCaseInvestigators(_CaseInvestigationID)
        End Sub
        
        Public Function SaveCaseSanction(ByVal _CaseSanction As Crossroads.Model.CaseSanction) As Integer Implements FamilyDataService.IFamilyDataService.SaveCaseSanction
            Return MyBase.Channel.SaveCaseSanction(_CaseSanction)
        End Function
        
        ''' <summary>
        ''' The whole ID list goes in one request, together with the sanction ID. As a Sub, it
        ''' returns nothing to confirm what was stored.
        ''' </summary>
        Public Sub SaveSanctionedIndividuals(ByVal _IDs As System.Collections.Generic.List(Of Integer), ByVal _CaseSanctionID As Integer) Implements FamilyDataService.IFamilyDataService.SaveSanctionedIndividuals
            MyBase.Channel.SaveSanctionedIndividuals(_IDs, _CaseSanctionID)
        End Sub
        
        ''' <summary>
        ''' Returns Integer IDs, while GetSanctionedIndividuals below takes the same sanction ID and
        ''' returns Strings.
        ''' </summary>
        Public Function GetSanctionedIndividualIDs(ByVal _CaseSanctionID As Integer) As System.Collections.Generic.List(Of Integer) Implements FamilyDataService.IFamilyDataService.GetSanctionedIndividualIDs
            Return MyBase.Channel.GetSanctionedIndividualIDs(_CaseSanctionID)
        End Function
        
        Public Function GetSanctionedIndividuals(ByVal _CaseSanctionID As Integer) As System.Collections.Generic.List(Of String) Implements FamilyDataService.IFamilyDataService.GetSanctionedIndividuals
            Return MyBase.Channel.GetSanctionedIndividuals(_CaseSanctionID)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so it cannot be limited to any family or individual from this side.
        ''' The set it acts on is chosen entirely by the service.
        ''' </summary>
        Public Sub SetIndividualDQStatus() Implements FamilyDataService.IFamilyDataService.SetIndividualDQStatus
            MyBase.Channel.SetIndividualDQStatus
        End Sub
        
        ''' <summary>
        ''' Like SetIndividualDQStatus, it has no parameters and no result, so every detail of its
        ''' scope stays on the service.
        ''' </summary>
        Public Sub RemoveIndividualDQStatus() Implements FamilyDataService.IFamilyDataService.RemoveIndividualDQStatus
            MyBase.Channel.RemoveIndividualDQStatus
        End Sub
        
        Public Function SaveCaseAppeal(ByVal _CaseAppeal As Crossroads.Model.CaseAppeal) As Integer Implements FamilyDataService.IFamilyDataService.SaveCaseAppeal
            Return MyBase.Channel.SaveCaseAppeal(_CaseAppeal)
        End Function
        
        Public Function SaveCaseFairHearing(ByVal _CaseFairHearing As Crossroads.Model.CaseFairHearing) As Integer Implements FamilyDataService.IFamilyDataService.SaveCaseFairHearing
            Return MyBase.Channel.SaveCaseFairHearing(_CaseFairHearing)
        End Function
        
        ''' <summary>
        ''' Sends the link object for a scanned file and returns an Integer. The scanned document
        ''' itself is saved through SaveScannedDocument.
        ''' </summary>
        Public Function SaveCaseFileScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.CaseFileToScannedDocument) As Integer Implements FamilyDataService.IFamilyDataService.SaveCaseFileScannedFileInformation
            Return MyBase.Channel.SaveCaseFileScannedFileInformation(ScannedDocument)
        End Function
        
        Public Function AddOrUpdateDisassociateParticipant(ByVal Model As Crossroads.Model.DisassociateParticipant) As Integer Implements FamilyDataService.IFamilyDataService.AddOrUpdateDisassociateParticipant
            Return MyBase.Channel.AddOrUpdateDisassociateParticipant(Model)
        End Function
        
        ''' <summary>
        ''' Takes a list of individual IDs and returns one list. Any grouping of results per
        ''' individual has to be rebuilt by the caller.
        ''' </summary>
        Public Function GetAllDisassociateParticipantsByIndividualIDs(ByVal Individuals As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.DisassociateParticipant) Implements FamilyDataService.IFamilyDataService.GetAllDisassociateParticipantsByIndividualIDs
            Return MyBase.Channel.GetAllDisassociateParticipantsByIndividualIDs(Individuals)
        End Function
        
        ''' <summary>
        ''' This and the next three searches share one filter type and one result type, so the
        ''' operation name alone decides which search runs.
        ''' </summary>
        Public Function SearchDualEnrollments(ByVal SearchFilter As Crossroads.Model.DualParticipationSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.DualParticipationSearchResult) Implements FamilyDataService.IFamilyDataService.SearchDualEnrollments
            Return MyBase.Channel.SearchDualEnrollments(SearchFilter)
        End Function
        
        Public Function SearchDualIndividuals(ByVal SearchFilter As Crossroads.Model.DualParticipationSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.DualParticipationSearchResult) Implements FamilyDataService.IFamilyDataService.SearchDualIndividuals
            Return MyBase.Channel.SearchDualIndividuals(SearchFilter)
        End Function
        
        Public Function SearchDualParticipations(ByVal SearchFilter As Crossroads.Model.DualParticipationSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.DualParticipationSearchResult) Implements FamilyDataService.IFamilyDataService.SearchDualParticipations
            Return MyBase.Channel.SearchDualParticipations(SearchFilter)
        End Function
        
        Public Function SearchDualRedemptions(ByVal SearchFilter As Crossroads.Model.DualParticipationSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.DualParticipationSearchResult) Implements FamilyDataService.IFamilyDataService.SearchDualRedemptions
            Return MyBase.Channel.SearchDualRedemptions(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Takes a different filter type from the dual searches but returns the same result type,
        ''' so results from both can be handled by the same code.
        ''' </summary>
        Public Function SearchArbitraryParticipations(ByVal SearchFilter As Crossroads.Model.ArbitraryParticipationSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.DualParticipationSearchResult) Implements FamilyDataService.IFamilyDataService.SearchArbitraryParticipations
            Return MyBase.Channel.SearchArbitraryParticipations(SearchFilter)
        End Function
        
        Public Function GetIndividualsByClinicIDList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements FamilyDataService.IFamilyDataService.GetIndividualsByClinicIDList
            Return MyBase.Channel.GetIndividualsByClinicIDList(ClinicIDs)
        End Function
        
        ''' <summary>
        ''' SSNEnabled is forwarded as a flag next to the Individual. Whether the SSN inside the
        ''' object is used is decided by the service.
        ''' </summary>
        Public Function CndsPersonSearch(ByVal person As Crossroads.Model.Individual, ByVal SSNEnabled As Boolean) As Crossroads.Model.SearchCndsPersonResponse Implements FamilyDataService.IFamilyDataService.CndsPersonSearch
            Return MyBase.Channel.CndsPersonSearch(person, SSNEnabled)
        End Function
        
        Public Function CndsPersonCreate(ByVal person As Crossroads.Model.Individual) As Crossroads.Model.CreateCndsPersonResponse Implements FamilyDataService.IFamilyDataService.CndsPersonCreate
            Return MyBase.Channel.CndsPersonCreate(person)
        End Function
        
        ''' <summary>
        ''' Create and update send the same Individual type and return the same response type, so
        ''' only the operation name tells them apart.
        ''' </summary>
        Public Function CndsPersonUpdate(ByVal person As Crossroads.Model.Individual) As Crossroads.Model.CreateCndsPersonResponse Implements FamilyDataService.IFamilyDataService.CndsPersonUpdate
            Return MyBase.Channel.CndsPersonUpdate(person)
        End Function
        
        Public Function CndsPersonLookupById(ByVal id As String) As Crossroads.Model.CreateCndsPersonResponse Implements FamilyDataService.IFamilyDataService.CndsPersonLookupById
            Return MyBase.Channel.CndsPersonLookupById(id)
        End Function
        
        ''' <summary>
        ''' sourceid and targetid are adjacent Strings, and swapping them compiles. personid is a
        ''' separate Integer sent third.
        ''' </summary>
        Public Function CndsPersonMerge(ByVal sourceid As String, ByVal targetid As String, ByVal personid As Integer) As Crossroads.Model.MergeCndsPersonResponse Implements FamilyDataService.IFamilyDataService.CndsPersonMerge
            Return MyBase.Channel.CndsPersonMerge(sourceid, targetid, personid)
        End Function
        
        Public Function SaveCndsTxHistory(ByVal transaction As Crossroads.Model.CndsTransactionHistory) As Boolean Implements FamilyDataService.IFamilyDataService.SaveCndsTxHistory
            Return MyBase.Channel.SaveCndsTxHistory(transaction)
        End Function
        
        ''' <summary>
        ''' Sends the user name, the full individual list, a clinic ID and a new-family flag. The
        ''' result is only a Boolean, so no per-individual outcome comes back.
        ''' </summary>
        Public Function SendIndividualDataToPhalcon(ByVal userName As String, ByVal Individuals As System.Collections.Generic.List(Of Crossroads.Model.Individual), ByVal ClinicID As Integer, ByVal IsNewFamily As Boolean) As Boolean Implements FamilyDataService.IFamilyDataService.SendIndividualDataToPhalcon
            Return MyBase.Channel.SendIndividualDataToPhalcon(userName, Individuals, ClinicID, IsNewFamily)
        End Function
        
        ''' <summary>
        ''' No arguments. A batch of any size is processed remotely within this one call, so its
        ''' duration counts against the binding's send timeout.
        ''' </summary>
        Public Function ProcessCndsBatchJob() As Boolean Implements FamilyDataService.IFamilyDataService.ProcessCndsBatchJob
            Return MyBase.Channel.ProcessCndsBatchJob
        End Function
        
        Public Function GetFamilyIDByEBTCardNo(ByVal EBTCardNo As String) As Integer Implements FamilyDataService.IFamilyDataService.GetFamilyIDByEBTCardNo
            Return MyBase.Channel.GetFamilyIDByEBTCardNo(EBTCardNo)
        End Function
        
        ''' <summary>
        ''' NewCndsId is ByRef and receives the value from the reply. OldCndsId and GenerateNewId
        ''' are only sent.
        ''' </summary>
        Public Function GenerateOrReplaceCndsId(ByVal OldCndsId As String, ByVal GenerateNewId As Boolean, ByRef NewCndsId As String) As Boolean Implements FamilyDataService.IFamilyDataService.GenerateOrReplaceCndsId
            Return MyBase.Channel.GenerateOrReplaceCndsId(OldCndsId, GenerateNewId, NewCndsId)
        End Function
        
        ''' <summary>
        ''' CndsId is ByVal, so a converted value cannot come back through it. Only the Boolean
        ''' returns to the caller.
        ''' </summary>
        Public Function ConvertCndsIdToOriginalFormat(ByVal CndsId As String) As Boolean Implements FamilyDataService.IFamilyDataService.ConvertCndsIdToOriginalFormat
            Return MyBase.Channel.ConvertCndsIdToOriginalFormat(CndsId)
        End Function
        
        ''' <summary>
        ''' Each returned Tuple pairs a String with an Integer. Item1 and Item2 carry no names, and
        ''' the list order comes from the service.
        ''' </summary>
        Public Function GetStateAgencyIDListByFamilyWICID(ByVal FamilyWICIDList As System.Collections.Generic.List(Of String)) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer)) Implements FamilyDataService.IFamilyDataService.GetStateAgencyIDListByFamilyWICID
            Return MyBase.Channel.GetStateAgencyIDListByFamilyWICID(FamilyWICIDList)
        End Function
        
        ''' <summary>
        ''' Two Strings are sent and a response object comes back. Any failure inside the service is
        ''' seen here only as a fault or as data in that object.
        ''' </summary>
        Public Function GetParticipantInfoFromHis(ByVal CndsId As String, ByVal FipsCode As String) As Crossroads.Model.His.wicResultResponse Implements FamilyDataService.IFamilyDataService.GetParticipantInfoFromHis
            Return MyBase.Channel.GetParticipantInfoFromHis(CndsId, FipsCode)
        End Function
        
        ''' <summary>
        ''' Returns the merged text as one String. The template and queue objects are serialized
        ''' with the request, along with the three optional-looking secondary Strings.
        ''' </summary>
        Public Function FamilyCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate, ByVal SecondaryFirstName As String, ByVal SecondaryLastName As String, ByVal SecondaryPhoneNumber As String) As String Implements FamilyDataService.IFamilyDataService.FamilyCommunicationMailMerge
            Return MyBase.Channel.FamilyCommunicationMailMerge(CommunicationQueue, CommunicationTemplate, SecondaryFirstName, SecondaryLastName, SecondaryPhoneNumber)
        End Function
        
        ''' <summary>
        ''' Both individual IDs are Nullable, so either one can be sent as Nothing. DecisionMade is
        ''' free text that is checked only by the service.
        ''' </summary>
        Public Function SaveDuplicateIndividualStaffDecision(ByVal SelectedIndividualID As System.Nullable(Of Integer), ByVal CreatedIndividualID As System.Nullable(Of Integer), ByVal DecisionMade As String, ByVal WICStaffID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.SaveDuplicateIndividualStaffDecision
            Return MyBase.Channel.SaveDuplicateIndividualStaffDecision(SelectedIndividualID, CreatedIndividualID, DecisionMade, WICStaffID)
        End Function
        
        ''' <summary>
        ''' Returns a Long, unlike the Integer results of most add calls here, so assigning the
        ''' result to an Integer needs an explicit narrowing conversion under Option Strict.
        ''' </summary>
        Public Function AddorUpdateOtherStateParticipant(ByVal otherStateParticipant As Crossroads.Model.OtherStateParticipant) As Long Implements FamilyDataService.IFamilyDataService.AddorUpdateOtherStateParticipant
            Return MyBase.Channel.AddorUpdateOtherStateParticipant(otherStateParticipant)
        End Function
        
        ''' <summary>
        ''' Keyed by a state abbreviation String and returns nothing, so a wrong abbreviation gives
        ''' no feedback unless the service raises a fault.
        ''' </summary>
        Public Sub DeleteOtherStateparticipations(ByVal stateAbbreviationviation As String) Implements FamilyDataService.IFamilyDataService.DeleteOtherStateparticipations
            MyBase.Channel.DeleteOtherStateparticipations(stateAbbreviationviation)
        End Sub
        
        Public Function AddDuplicateIndividualLink(ByVal Link As Crossroads.Model.DuplicateIndividualLink) As Integer Implements FamilyDataService.IFamilyDataService.AddDuplicateIndividualLink
            Return MyBase.Channel.AddDuplicateIndividualLink(Link)
        End Function
        
        ''' <summary>
        ''' Takes the primary ID first and the duplicate ID second, the same order as
        ''' CanAddDuplicateIndividualLink. Both are Integers, so a swap compiles.
        ''' </summary>
        Public Function UnLink(ByVal PrimaryIndividualID As Integer, ByVal DuplicateIndividualID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.UnLink
            Return MyBase.Channel.UnLink(PrimaryIndividualID, DuplicateIndividualID)
        End Function
        
        Public Function GetDuplicateIndividualLinksByIndividualID(ByVal IndividualID As Integer, ByVal IsFetchingPrimaryLinks As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.DuplicateIndividualLink) Implements FamilyDataService.IFamilyDataService.GetDuplicateIndividualLinksByIndividualID
            Return MyBase.Channel.GetDuplicateIndividualLinksByIndividualID(IndividualID, IsFetchingPrimaryLinks)
        End Function
        
        ''' <summary>
        ''' Same arguments as GetDuplicateIndividualLinksByIndividualID but returns a count instead
        ''' of the list, so the two can be used together without fetching the list twice.
        ''' </summary>
        Public Function GetDuplicateIndividualLinksWithCndsIdCountByIndividualID(ByVal IndividualID As Integer, ByVal IsFetchingPrimaryLinks As Boolean) As Integer Implements FamilyDataService.IFamilyDataService.GetDuplicateIndividualLinksWithCndsIdCountByIndividualID
            Return MyBase.Channel.GetDuplicateIndividualLinksWithCndsIdCountByIndividualID(IndividualID, IsFetchingPrimaryLinks)
        End Function
        
        ''' <summary>
        ''' Returns a validation object rather than a Boolean. The answer holds only for the moment
        ''' of the call, because the proxy keeps no lock between this and
        ''' AddDuplicateIndividualLink.
        ''' </summary>
        Public Function CanAddDuplicateIndividualLink(ByVal PrimaryIndividualID As Integer, ByVal DuplicateIndividualID As Integer) As Crossroads.Model.DuplicateIndividualValidation Implements FamilyDataService.IFamilyDataService.CanAddDuplicateIndividualLink
            Return MyBase.Channel.CanAddDuplicateIndividualLink(PrimaryIndividualID, DuplicateIndividualID)
        End Function
        
        Public Function GetIDFromCndsTransactionHistory(ByVal ParticipantID As String) As Integer Implements FamilyDataService.IFamilyDataService.GetIDFromCndsTransactionHistory
            Return MyBase.Channel.GetIDFromCndsTransactionHistory(ParticipantID)
        End Function
        
        ''' <summary>
        ''' Every telehealth query takes a TelehealthDataType next to a family or individual ID. The
        ''' family and individual variants have identical shapes, so passing an individual ID to a
        ''' family call compiles.
        ''' </summary>
        Public Function GetTelehealthPortalData(ByVal FamilyID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As Crossroads.Model.TelehealthPortalData Implements FamilyDataService.IFamilyDataService.GetTelehealthPortalData
            Return MyBase.Channel.GetTelehealthPortalData(FamilyID, DataType)
        End Function
        
        Public Function IsTelehealthDataAvailableForFamily(ByVal FamilyID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As Boolean Implements FamilyDataService.IFamilyDataService.IsTelehealthDataAvailableForFamily
            Return MyBase.Channel.IsTelehealthDataAvailableForFamily(FamilyID, DataType)
        End Function
        
        Public Function GetTelehealthPortalDocumentResultsForFamily(ByVal FamilyID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthDocumentResult) Implements FamilyDataService.IFamilyDataService.GetTelehealthPortalDocumentResultsForFamily
            Return MyBase.Channel.GetTelehealthPortalDocumentResultsForFamily(FamilyID, DataType)
        End Function
        
        Public Function GetTelehealthPortalDocumentResultsForIndividual(ByVal IndividualID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthDocumentResult) Implements FamilyDataService.IFamilyDataService.GetTelehealthPortalDocumentResultsForIndividual
            Return MyBase.Channel.GetTelehealthPortalDocumentResultsForIndividual(IndividualID, DataType)
        End Function
        
        Public Function IsTelehealthDocumentsAvailableForFamily(ByVal FamilyID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As Boolean Implements FamilyDataService.IFamilyDataService.IsTelehealthDocumentsAvailableForFamily
            Return MyBase.Channel.IsTelehealthDocumentsAvailableForFamily(FamilyID, DataType)
        End Function
        
        Public Function IsTelehealthDocumentsAvailableForIndividual(ByVal IndividualID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As Boolean Implements FamilyDataService.IFamilyDataService.IsTelehealthDocumentsAvailableForIndividual
            Return MyBase.Channel.IsTelehealthDocumentsAvailableForIndividual(IndividualID, DataType)
        End Function
        
        ''' <summary>
        ''' The whole document arrives as one Byte array in a single reply, so its size is bounded
        ''' by the binding's message size quota.
        ''' </summary>
        Public Function GetTelehealthPortalDocument(ByVal TelehealthDocumentID As Integer) As Byte() Implements FamilyDataService.IFamilyDataService.GetTelehealthPortalDocument
            Return MyBase.Channel.GetTelehealthPortalDocument(TelehealthDocumentID)
        End Function
        
        Public Function IsTelehealthDataAvailableForIndividual(ByVal IndividualID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As Boolean Implements FamilyDataService.IFamilyDataService.IsTelehealthDataAvailableForIndividual
            Return MyBase.Channel.IsTelehealthDataAvailableForIndividual(IndividualID, DataType)
        End Function
        
        Public Function GetTelehealthPortalDataForIndividual(ByVal IndividualID As Integer, ByVal DataType As Crossroads.Model.TelehealthDataType) As Crossroads.Model.TelehealthPortalData Implements FamilyDataService.IFamilyDataService.GetTelehealthPortalDataForIndividual
            Return MyBase.Channel.GetTelehealthPortalDataForIndividual(IndividualID, DataType)
        End Function
        
        Public Function SaveScannedDocument(ByVal ScannedDocument As Crossroads.Model.ScannedDocument) As Integer Implements FamilyDataService.IFamilyDataService.SaveScannedDocument
            Return MyBase.Channel.SaveScannedDocument(ScannedDocument)
        End Function
        
        ''' <summary>
        ''' The signature type list is serialized with the request. GetLatestTelehealthSignature
        ''' takes the same two arguments and returns the signature instead of a flag.
        ''' </summary>
        Public Function IsTelehealthSignatureAvailable(ByVal FamilyID As Integer, ByVal SignatureTypes As System.Collections.Generic.List(Of Crossroads.Model.TelehealthSignatureType)) As Boolean Implements FamilyDataService.IFamilyDataService.IsTelehealthSignatureAvailable
            Return MyBase.Channel.IsTelehealthSignatureAvailable(FamilyID, SignatureTypes)
        End Function
        
        Public Function GetLatestTelehealthSignature(ByVal FamilyID As Integer, ByVal SignatureTypes As System.Collections.Generic.List(Of Crossroads.Model.TelehealthSignatureType)) As Crossroads.Model.TelehealthSignature Implements FamilyDataService.IFamilyDataService.GetLatestTelehealthSignature
            Return MyBase.Channel.GetLatestTelehealthSignature(FamilyID, SignatureTypes)
        End Function
        
        Public Function GetTelehealthUserList(ByVal Criteria As Crossroads.Model.TelehealthUserSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthUser) Implements FamilyDataService.IFamilyDataService.GetTelehealthUserList
            Return MyBase.Channel.GetTelehealthUserList(Criteria)
        End Function
        
        ''' <summary>
        ''' Sends the whole selected list in one request and gets back one Boolean, with no per-user
        ''' result.
        ''' </summary>
        Public Function UpdateTelehealthUserList(ByVal SelectedUserList As System.Collections.Generic.List(Of Crossroads.Model.TelehealthUser)) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateTelehealthUserList
            Return MyBase.Channel.UpdateTelehealthUserList(SelectedUserList)
        End Function
        
        Public Function GetTelehealthFamilyCommMessages(ByVal FamilyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthCommMessage) Implements FamilyDataService.IFamilyDataService.GetTelehealthFamilyCommMessages
            Return MyBase.Channel.GetTelehealthFamilyCommMessages(FamilyId)
        End Function
        
        Public Function GetTelehealthFamilyCommDocs(ByVal FamilyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthCommDocument) Implements FamilyDataService.IFamilyDataService.GetTelehealthFamilyCommDocs
            Return MyBase.Channel.GetTelehealthFamilyCommDocs(FamilyId)
        End Function
        
        Public Function GetTelehealthFamilyCommMessage(ByVal MessageId As Integer) As Crossroads.Model.TelehealthCommMessage Implements FamilyDataService.IFamilyDataService.GetTelehealthFamilyCommMessage
            Return MyBase.Channel.GetTelehealthFamilyCommMessage(MessageId)
        End Function
        
        Public Function GetTelehealthFamilyCommDoc(ByVal DocumentId As Integer) As Crossroads.Model.TelehealthCommDocument Implements FamilyDataService.IFamilyDataService.GetTelehealthFamilyCommDoc
            Return MyBase.Channel.GetTelehealthFamilyCommDoc(DocumentId)
        End Function
        
        ''' <summary>
        ''' The PDF bytes travel inside the same request as the document object, so large content
        ''' raises the request size for this one call.
        ''' </summary>
        Public Function InsertTelehealthDocumentList(ByVal Selected As Crossroads.Model.TelehealthCommDocument, ByVal ContentPdf() As Byte) As Boolean Implements FamilyDataService.IFamilyDataService.InsertTelehealthDocumentList
            Return MyBase.Channel.InsertTelehealthDocumentList(Selected, ContentPdf)
        End Function
        
        Public Function UpdateTelehealthFamilyCommDocument(ByVal Document As Crossroads.Model.TelehealthCommDocument) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateTelehealthFamilyCommDocument
            Return MyBase.Channel.UpdateTelehealthFamilyCommDocument(Document)
        End Function
        
        Public Function InsertTelehealthFamilyCommDocument(ByVal Document As Crossroads.Model.TelehealthCommDocument) As Boolean Implements FamilyDataService.IFamilyDataService.InsertTelehealthFamilyCommDocument
            Return MyBase.Channel.InsertTelehealthFamilyCommDocument(Document)
        End Function
        
        ''' <summary>
        ''' Returns an Integer, while the insert calls for documents and messages return Booleans.
        ''' This is the only one of those inserts that hands back a value beyond success.
        ''' </summary>
        Public Function InsertTelehealthDocumentContent(ByVal Content As Crossroads.Model.TelehealthDocumentContent) As Integer Implements FamilyDataService.IFamilyDataService.InsertTelehealthDocumentContent
            Return MyBase.Channel.InsertTelehealthDocumentContent(Content)
        End Function
        
        Public Function UpdateTelehealthFamilyCommMessage(ByVal Message As Crossroads.Model.TelehealthCommMessage) As Boolean Implements FamilyDataService.IFamilyDataService.UpdateTelehealthFamilyCommMessage
            Return MyBase.Channel.UpdateTelehealthFamilyCommMessage(Message)
        End Function
        
        Public Function InsertTelehealthFamilyCommMessage(ByVal Message As Crossroads.Model.TelehealthCommMessage) As Boolean Implements FamilyDataService.IFamilyDataService.InsertTelehealthFamilyCommMessage
            Return MyBase.Channel.InsertTelehealthFamilyCommMessage(Message)
        End Function
        
        Public Function GetTelehealthDocumentContent(ByVal DocId As Integer) As Crossroads.Model.TelehealthDocumentContent Implements FamilyDataService.IFamilyDataService.GetTelehealthDocumentContent
            Return MyBase.Channel.GetTelehealthDocumentContent(DocId)
        End Function
        
        Public Function IsFamilyInPortalDashboard(ByVal FamilyID As Integer) As Boolean Implements FamilyDataService.IFamilyDataService.IsFamilyInPortalDashboard
            Return MyBase.Channel.IsFamilyInPortalDashboard(FamilyID)
        End Function
        
        ''' <summary>
        ''' Direction is a plain Integer with no named values here, so any number compiles. The same
        ''' parameter appears on GetTelehealthCommMessageByLocation.
        ''' </summary>
        Public Function GetTelehealthCommDocByLocation(ByVal ClinicIDList As System.Collections.Generic.List(Of Integer), ByVal Direction As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthCommSearchResult) Implements FamilyDataService.IFamilyDataService.GetTelehealthCommDocByLocation
            Return MyBase.Channel.GetTelehealthCommDocByLocation(ClinicIDList, Direction)
        End Function
        
        Public Function GetTelehealthCommMessageByLocation(ByVal ClinicIDList As System.Collections.Generic.List(Of Integer), ByVal Direction As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthCommSearchResult) Implements FamilyDataService.IFamilyDataService.GetTelehealthCommMessageByLocation
            Return MyBase.Channel.GetTelehealthCommMessageByLocation(ClinicIDList, Direction)
        End Function
        
        Public Function InsertTelehealthGoogleMeetLink(ByVal SelectedLink As Crossroads.Model.TelehealthMeetingLink) As Boolean Implements FamilyDataService.IFamilyDataService.InsertTelehealthGoogleMeetLink
            Return MyBase.Channel.InsertTelehealthGoogleMeetLink(SelectedLink)
        End Function
        
        ''' <summary>
        ''' Takes an appointment ID and returns a String that the service produces.
        ''' InsertTelehealthGoogleMeetLink stores the value through its own object.
        ''' </summary>
        Public Function GetTelehealthGoogleMeetLink(ByVal AppointmentID As Integer) As String Implements FamilyDataService.IFamilyDataService.GetTelehealthGoogleMeetLink
            Return MyBase.Channel.GetTelehealthGoogleMeetLink(AppointmentID)
        End Function
    End Class
End Namespace
