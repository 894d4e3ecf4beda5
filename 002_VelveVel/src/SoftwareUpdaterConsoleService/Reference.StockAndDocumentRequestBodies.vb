' Defines four WCF data contracts that serve as request bodies for save operations. Each pairs a
' TokenStructure with one payload: an array of StockControlLocation, an array of StockControlItem,
' a DocumentDirectory or a Document. All four share one contract namespace and the same layout,
' with the token serialized first and the payload second. They hold no logic and share no state,
' so a caller only needs to fill both fields before the body is serialized.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveLocationsRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class SaveLocationsRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false leaves this member out of the serialized message whenever it
        ''' holds its default value, and Order 0 writes it before the payload.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' A Nothing array is omitted entirely, while an empty array is still written as an element
        ''' with no children.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Locations() As StockControlLocation
        
        ''' <summary>
        ''' Leaves both fields at their defaults, so neither would be serialized unless it is
        ''' assigned afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored, not copied, so later changes the caller makes to its
        ''' elements appear in this body.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal Locations() As StockControlLocation)
            MyBase.New
            Me.Token = Token
            Me.Locations = Locations
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveItemsRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class SaveItemsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Order 1 keeps the items after the token in the message. A Nothing array drops the
        ''' member, just as with Locations.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Items() As StockControlItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal Items() As StockControlItem)
            MyBase.New
            Me.Token = Token
            Me.Items = Items
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveDocumentDirectoryRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class SaveDocumentDirectoryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public DocumentDirectory As DocumentDirectory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Neither argument is checked, so passing Nothing for either gives a body whose member is
        ''' simply left out.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal DocumentDirectory As DocumentDirectory)
            MyBase.New
            Me.Token = Token
            Me.DocumentDirectory = DocumentDirectory
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveDocumentRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class SaveDocumentRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Document As [Document]
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same two-field pattern as the other bodies: the token first, then the single Document
        ''' payload, both stored as given.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal Document As [Document])
            MyBase.New
            Me.Token = Token
            Me.Document = Document
        End Sub
    End Class
End Namespace
