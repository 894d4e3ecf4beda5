' Defines four request bodies that are serialized with the DataContractSerializer into the
' namespace given in each DataContract attribute. Each body puts a TokenStructure at Order 0,
' followed by its own fields in fixed Order positions, so element sequence follows Order rather
' than declaration. Reference-typed members marked EmitDefaultValue false are left out when
' Nothing, while the value-typed members are always written. Callers either set the public fields
' one by one after the parameterless constructor or pass everything to the positional constructor.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' hides the type from default IntelliSense listings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class V3ToV4PreparationRequestBody
        
        ''' <summary>
        ''' When Token is Nothing, no Token element is written at all rather than a nil element;
        ''' Order 0 makes it the first element when present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public MachineInformation As MachineInformation
        
        ''' <summary>
        ''' Without EmitDefaultValue false, an ID of 0 is still written as 0 rather than dropped, so
        ''' the receiver always gets this element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public NorleTraAnywhereID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public NorleTraAnywhereUsername As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public NorleTraAnywherePassword As String
        
        ''' <summary>
        ''' False is written explicitly, so the receiver can tell it apart from a missing element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public PrepCompleted As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name, and Me is needed because the
        ''' parameters shadow those fields.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal MachineInformation As MachineInformation, ByVal NorleTraAnywhereID As Integer, ByVal NorleTraAnywhereUsername As String, ByVal NorleTraAnywherePassword As String, ByVal PrepCompleted As Boolean)
            MyBase.New
            Me.Token = Token
            Me.MachineInformation = MachineInformation
            Me.NorleTraAnywhereID = NorleTraAnywhereID
            Me.NorleTraAnywhereUsername = NorleTraAnywhereUsername
            Me.NorleTraAnywherePassword = NorleTraAnywherePassword
            Me.PrepCompleted = PrepCompleted
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class SaveGen4MachinesForBatchRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public BatchID As Integer
        
        ''' <summary>
        ''' Only Nothing is omitted; an empty array is not a default value, so it is still written
        ''' as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Gen4Machines() As Gen4MachineSerialNumbers
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal BatchID As Integer, ByVal Gen4Machines() As Gen4MachineSerialNumbers)
            MyBase.New
            Me.Token = Token
            Me.BatchID = BatchID
            ' The array reference is stored, not copied, so changes the caller makes to the array
            ' before serialization are sent.
            Me.Gen4Machines = Gen4Machines
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class AddNewGen4DeliveryBatchRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' A Nothing BatchInformation leaves the body with only the Token element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public BatchInformation As Gen4DeliveryBatchInformation
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal BatchInformation As Gen4DeliveryBatchInformation)
            MyBase.New
            Me.Token = Token
            Me.BatchInformation = BatchInformation
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class GetAllZendeskTicketsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Because EmitDefaultValue is not turned off, a Nothing date is written as a nil element
        ''' instead of being omitted. For example, DateFrom Nothing with DateTo set sends a nil
        ''' DateFrom followed by the DateTo value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DateFrom As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DateTo As System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Either date may be passed as Nothing; both are stored as given without any check that
        ''' DateFrom precedes DateTo.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal DateFrom As System.Nullable(Of Date), ByVal DateTo As System.Nullable(Of Date))
            MyBase.New
            Me.Token = Token
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
        End Sub
    End Class
End Namespace
