Option Strict On
Option Explicit On

'The response message contracts of ISDFTranService that SDFTranServiceClient fills and reads and that
'no file held, written from the client's wrappers.
Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBndStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' MessageBodyMemberAttribute gives no Name, so the body element takes the field name
        ''' AddBndStockSecurityWizardResult, and renaming the field changes the XML this reply must
        ''' match. Boolean is a value type, which is why this field has no IsNullable marking like
        ''' the String and DataTable results further down.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddBndStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Leaves the result at False, so a fresh instance reads the same as a reply whose value
        ''' was False. When building a reply by hand, set the field after this call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply with its result in one step. The parameter has the same name as the
        ''' field, so Me is what makes the assignment go to the field rather than back to the
        ''' parameter.
        ''' </summary>
        Public Sub New(ByVal AddBndStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.AddBndStockSecurityWizardResult = AddBndStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same single-Boolean shape as the Bnd wizard reply, but its wrapper element is
    ''' AddCshStockSecurityWizardResponse. The wrapper name is part of what the reply XML must
    ''' match, so the two classes cannot stand in for each other even though their fields look
    ''' alike.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' The element is named AddCshStockSecurityWizardResult after this field. A change to that
        ''' name on one side of the wire needs the same change on the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddCshStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' A new instance reads False until the field is assigned or filled from a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed Boolean directly. There is no check because every Boolean value is a
        ''' valid result.
        ''' </summary>
        Public Sub New(ByVal AddCshStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.AddCshStockSecurityWizardResult = AddCshStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' One of five Add*StockSecurityWizard replies, for Bnd, Csh, Der, Eqt and Pro, each returning
    ''' a single Boolean under its own wrapper. This one uses AddDerStockSecurityWizardResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDerStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Holds the Boolean answer. As a value type it can never be Nothing, so callers may read
        ''' it without a null check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddDerStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Parameterless construction leaves AddDerStockSecurityWizardResult at False until
        ''' something assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Der result at construction. MyBase.New runs first, then the Boolean value is
        ''' copied into the field.
        ''' </summary>
        Public Sub New(ByVal AddDerStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.AddDerStockSecurityWizardResult = AddDerStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The Eqt sibling of the other Add wizard replies. Like them, it reports its outcome through
    ''' one Boolean and nothing else.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEqtStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' The wire element AddEqtStockSecurityWizardResult sits at Order 0, the first and only
        ''' position in this body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddEqtStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Yields a reply reading False. Callers that treat False as failure should know this is
        ''' also the state before any value is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shortcut for building the reply and assigning its Boolean in one expression.
        ''' </summary>
        Public Sub New(ByVal AddEqtStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.AddEqtStockSecurityWizardResult = AddEqtStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries no body member, so the AddFundRptGrpResponse wrapper arrives empty. The object
    ''' confirms only that a reply came back, with no success flag and no data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundRptGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFundRptGrpResponse
        
        ''' <summary>
        ''' The only constructor, because there is no field to initialise.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply, unlike the Add*StockSecurityWizard replies that return a Boolean. Nothing in
    ''' it says whether the add took effect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGeneralSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddGeneralSecurityResponse
        
        ''' <summary>
        ''' The sole constructor, and an instance holds no state at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The Pro member of the Add wizard group, whose single Boolean element is
    ''' AddProStockSecurityWizardResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddProStockSecurityWizardResponse
        
        ''' <summary>
        ''' Reads False after the parameterless constructor. A True comes only from the reply, the
        ''' second constructor or a direct assignment to this public field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AddProStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Empty construction, with the Boolean at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the Pro wizard result. The field name repeats the parameter name, hence the Me
        ''' qualifier.
        ''' </summary>
        Public Sub New(ByVal AddProStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.AddProStockSecurityWizardResult = AddProStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The empty counterpart of AddFundRptGrpResponse. The delete reply carries no result value,
    ''' only the DelFundRptGrpResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundRptGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DelFundRptGrpResponse
        
        ''' <summary>
        ''' With no fields to set, construction does nothing beyond the base call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The Boolean reply of DeleteImpRatio. UpdImpRatioResponse has the same shape, while the
    ''' GetImpRatioBy* replies return dsSDFEquity.aaAAAImpureRatioPdfDataTable rows instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteImpRatioResponse
        
        ''' <summary>
        ''' The element is DeleteImpRatioResult at Order 0. It has no XmlElementAttribute because a
        ''' Boolean value type cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DeleteImpRatioResult As Boolean
        
        ''' <summary>
        ''' Starts at False, which is indistinguishable from a reply that explicitly returned False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the delete result directly from the argument.
        ''' </summary>
        Public Sub New(ByVal DeleteImpRatioResult As Boolean)
            MyBase.New
            Me.DeleteImpRatioResult = DeleteImpRatioResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The first of four Dup*StockSecurityWizard replies, for Bnd, Csh, Der and Eqt. Each has the
    ''' same single-Boolean layout as its Add counterpart, under a Dup-prefixed wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' The element is DupBndStockSecurityWizardResult. It differs from
        ''' AddBndStockSecurityWizardResult only in its prefix, so keep the two distinct when
        ''' editing either class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DupBndStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Leaves the Dup result False until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One-step constructor for the Bnd duplicate reply.
        ''' </summary>
        Public Sub New(ByVal DupBndStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.DupBndStockSecurityWizardResult = DupBndStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The Csh variant of the Dup wizard reply, holding one Boolean under
    ''' DupCshStockSecurityWizardResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Reads False both by default and for a False reply, so a caller sees no difference
        ''' between the two.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DupCshStockSecurityWizardResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Csh duplicate outcome. Me marks the field because the parameter shares its
        ''' name.
        ''' </summary>
        Public Sub New(ByVal DupCshStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.DupCshStockSecurityWizardResult = DupCshStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The Der variant. The wrapper DupDerStockSecurityWizardResponse is what separates it from
    ''' AddDerStockSecurityWizardResponse, whose field has the same type and position.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Its Order 0 position means it is the first child inside the wrapper, and no other body
        ''' members exist to order against.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DupDerStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Parameterless form, with the Boolean left at its default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Der duplicate result into the field.
        ''' </summary>
        Public Sub New(ByVal DupDerStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.DupDerStockSecurityWizardResult = DupDerStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The Eqt variant of the Dup wizard replies, one Boolean under
    ''' DupEqtStockSecurityWizardResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' The field name doubles as the XML element name DupEqtStockSecurityWizardResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DupEqtStockSecurityWizardResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Eqt duplicate outcome in one step.
        ''' </summary>
        Public Sub New(ByVal DupEqtStockSecurityWizardResult As Boolean)
            MyBase.New
            Me.DupEqtStockSecurityWizardResult = DupEqtStockSecurityWizardResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The Boolean reply for DupFund, the only Dup reply here that is not one of the stock security
    ''' wizard replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupFundResponse
        
        ''' <summary>
        ''' The element is DupFundResult. As with the other Boolean results, a default instance
        ''' reads False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DupFundResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fund duplicate result. A caller passing True gets a reply that reads as
        ''' True.
        ''' </summary>
        Public Sub New(ByVal DupFundResult As Boolean)
            MyBase.New
            Me.DupFundResult = DupFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFTran.aaAAAAddressSdfDataTable, the same table type as
    ''' GetAddressByFundCodeResponse below. The two replies differ only in their wrapper and element
    ''' names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCodeAndPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAddressByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' XmlElementAttribute with IsNullable True makes XmlSerializer write a Nothing table as an
        ''' element marked xsi:nil instead of omitting it. The attribute takes effect only when
        ''' XmlSerializer handles the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAddressByFundCodeAndPrincipalResult As dsSDFTran.aaAAAAddressSdfDataTable
        
        ''' <summary>
        ''' Leaves the table field Nothing until it is assigned, so code reading rows must first
        ''' check for Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the same table instance that was passed in without copying it, so later changes to
        ''' that table show through this field.
        ''' </summary>
        Public Sub New(ByVal GetAddressByFundCodeAndPrincipalResult As dsSDFTran.aaAAAAddressSdfDataTable)
            MyBase.New
            Me.GetAddressByFundCodeAndPrincipalResult = GetAddressByFundCodeAndPrincipalResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-code-only form, returning aaAAAAddressSdfDataTable like the fund-and-principal
    ''' reply above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAddressByFundCodeResponse
        
        ''' <summary>
        ''' Being reference-typed, the field can be Nothing. IsNullable True lets that state travel
        ''' as an explicit nil element under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAddressByFundCodeResult As dsSDFTran.aaAAAAddressSdfDataTable
        
        ''' <summary>
        ''' A new instance holds no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAddressByFundCodeResult As dsSDFTran.aaAAAAddressSdfDataTable)
            MyBase.New
            Me.GetAddressByFundCodeResult = GetAddressByFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFTran.paaAAAFundSdfListDataTable, a table type that no other reply in this set
    ''' uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllFundListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllFundListResponse
        
        ''' <summary>
        ''' The element is GetAllFundListResult. It is Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllFundListResult As dsSDFTran.paaAAAFundSdfListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given list table by reference, and Nothing is accepted without complaint.
        ''' </summary>
        Public Sub New(ByVal GetAllFundListResult As dsSDFTran.paaAAAFundSdfListDataTable)
            MyBase.New
            Me.GetAllFundListResult = GetAllFundListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFTran.aaAAAAMLAsdfDataTable. Its AMLAsdf spelling differs from the
    ''' AmlaPrincipalSdf, AmlaTaggingSdf and AmlaControlPersonSdf table types of the other Amla
    ''' replies, so the names are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaByFundCodeResponse
        
        ''' <summary>
        ''' The element is GetAmlaByFundCodeResult, nullable under XmlSerializer like every
        ''' table-valued result here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaByFundCodeResult As dsSDFTran.aaAAAAMLAsdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the table as given. A Nothing argument simply leaves the field Nothing.
        ''' </summary>
        Public Sub New(ByVal GetAmlaByFundCodeResult As dsSDFTran.aaAAAAMLAsdfDataTable)
            MyBase.New
            Me.GetAmlaByFundCodeResult = GetAmlaByFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAAmlaControlPersonSdfDataTable, shared with
    ''' GetAmlaControlPersonByFundAndPrincipalResponse. This wrapper name is the longer one, ending
    ''' in AndControlPerson.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Because the field name is also the element name, this long name must match the reply
        ''' element character for character.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
            MyBase.New
            Me.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult = GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-and-principal variant, returning the same control-person table type as the reply
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalResponse
        
        ''' <summary>
        ''' A table of type aaAAAAmlaControlPersonSdfDataTable. Code written for the other
        ''' control-person reply can read it unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaControlPersonByFundAndPrincipalResult As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaControlPersonByFundAndPrincipalResult As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
            MyBase.New
            Me.GetAmlaControlPersonByFundAndPrincipalResult = GetAmlaControlPersonByFundAndPrincipalResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The first of three replies returning aaAAAAmlaPrincipalSdfDataTable, alongside
    ''' GetAmlaPrincipalByFundCodeResponse and GetAmlaPrincipalSdfResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Nothing until set. Under XmlSerializer, a Nothing table is sent as a nil element because
        ''' of IsNullable True.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalByFundCodeAndPrincipalResult As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaPrincipalByFundCodeAndPrincipalResult As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            MyBase.New
            Me.GetAmlaPrincipalByFundCodeAndPrincipalResult = GetAmlaPrincipalByFundCodeAndPrincipalResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-code form of the principal replies, sharing their table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalByFundCodeResponse
        
        ''' <summary>
        ''' The element is GetAmlaPrincipalByFundCodeResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalByFundCodeResult As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaPrincipalByFundCodeResult As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            MyBase.New
            Me.GetAmlaPrincipalByFundCodeResult = GetAmlaPrincipalByFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The third reply sharing aaAAAAmlaPrincipalSdfDataTable. Unlike the other two, its wrapper
    ''' GetAmlaPrincipalSdfResponse has no By part in its name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalSdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalSdfResponse
        
        ''' <summary>
        ''' The same table type as the two By* principal replies, so rows from any of the three can
        ''' be handled by one routine.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalSdfResult As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaPrincipalSdfResult As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            MyBase.New
            Me.GetAmlaPrincipalSdfResult = GetAmlaPrincipalSdfResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAAmlaTaggingSdfDataTable, shared with GetAmlaTaggingByFundCodeResponse. This
    ''' wrapper is the variant ending in AndPrincipalAndControlPerson.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' The element is named after this field. Shortening the field name would change the
        ''' element and break the match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult As dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
            MyBase.New
            Me.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult = GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-code variant of the tagging replies, returning the same
    ''' aaAAAAmlaTaggingSdfDataTable type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' Nothing after empty construction, so check it before enumerating rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByFundCodeResult As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaTaggingByFundCodeResult As dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
            MyBase.New
            Me.GetAmlaTaggingByFundCodeResult = GetAmlaTaggingByFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The first of three replies returning aaAAAAmlaTaxPayerSdfDataTable.
    ''' GetTaxPayerByClientCodeResponse returns the separate aaAAATaxPayerSdfDataTable type, so the
    ''' two kinds of tax payer reply do not share a table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByControlPersonResponse
        
        ''' <summary>
        ''' The element is GetAmlaTaxPayerByControlPersonResult, nullable under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaxPayerByControlPersonResult As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaTaxPayerByControlPersonResult As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            MyBase.New
            Me.GetAmlaTaxPayerByControlPersonResult = GetAmlaTaxPayerByControlPersonResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-and-control-person variant of the Amla tax payer replies, with the same table type
    ''' as its two siblings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndControlPersonResponse
        
        ''' <summary>
        ''' Holds the aaAAAAmlaTaxPayerSdfDataTable result, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaxPayerByFundAndControlPersonResult As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaTaxPayerByFundAndControlPersonResult As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            MyBase.New
            Me.GetAmlaTaxPayerByFundAndControlPersonResult = GetAmlaTaxPayerByFundAndControlPersonResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-and-principal variant, the third Amla tax payer reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Same table type as the other two Amla tax payer replies. Only the element name
        ''' GetAmlaTaxPayerByFundAndPrincipalResult differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaxPayerByFundAndPrincipalResult As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmlaTaxPayerByFundAndPrincipalResult As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            MyBase.New
            Me.GetAmlaTaxPayerByFundAndPrincipalResult = GetAmlaTaxPayerByFundAndPrincipalResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFBond.aaBndSecurityPdfDataTable. The following replies return similar
    ''' per-product security tables from dsSDFCash, dsSDFDer, dsSDFEquity and dsProProFo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The element is GetBndSecurityByStockCodeResult. Its type comes from dsSDFBond rather
        ''' than dsSDFTran.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBndSecurityByStockCodeResult As dsSDFBond.aaBndSecurityPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBndSecurityByStockCodeResult As dsSDFBond.aaBndSecurityPdfDataTable)
            MyBase.New
            Me.GetBndSecurityByStockCodeResult = GetBndSecurityByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsClSetting.BoAAAUPricingFieldDataTable, the only dsClSetting type in this set,
    ''' shared with GetBoAAAUPricingFieldResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingFieldByGroupIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldByGroupIDResponse
        
        ''' <summary>
        ''' Nullable table result, Nothing until assigned or read from a reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoAAAUPricingFieldByGroupIDResult As dsClSetting.BoAAAUPricingFieldDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBoAAAUPricingFieldByGroupIDResult As dsClSetting.BoAAAUPricingFieldDataTable)
            MyBase.New
            Me.GetBoAAAUPricingFieldByGroupIDResult = GetBoAAAUPricingFieldByGroupIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The form without ByGroupID, returning the same BoAAAUPricingFieldDataTable type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingFieldResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldResponse
        
        ''' <summary>
        ''' The element is GetBoAAAUPricingFieldResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoAAAUPricingFieldResult As dsClSetting.BoAAAUPricingFieldDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBoAAAUPricingFieldResult As dsClSetting.BoAAAUPricingFieldDataTable)
            MyBase.New
            Me.GetBoAAAUPricingFieldResult = GetBoAAAUPricingFieldResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFCash.aaCshSecurityPdfDataTable, the Csh member of the per-product
    ''' security-by-stock-code replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The field type comes from dsSDFCash, so a table of this type cannot be stored in the
        ''' Bnd, Der or Eqt reply fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshSecurityByStockCodeResult As dsSDFCash.aaCshSecurityPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCshSecurityByStockCodeResult As dsSDFCash.aaCshSecurityPdfDataTable)
            MyBase.New
            Me.GetCshSecurityByStockCodeResult = GetCshSecurityByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFDer.aaDerSecurityPdfDataTable for the Der product.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDerSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The element is GetDerSecurityByStockCodeResult, written as nil when Nothing under
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDerSecurityByStockCodeResult As dsSDFDer.aaDerSecurityPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDerSecurityByStockCodeResult As dsSDFDer.aaDerSecurityPdfDataTable)
            MyBase.New
            Me.GetDerSecurityByStockCodeResult = GetDerSecurityByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFEquity.aaEqtSecurityPdfDataTable, the Eqt member of the stock-code security
    ''' replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' An Eqt security table, or Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEqtSecurityByStockCodeResult As dsSDFEquity.aaEqtSecurityPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEqtSecurityByStockCodeResult As dsSDFEquity.aaEqtSecurityPdfDataTable)
            MyBase.New
            Me.GetEqtSecurityByStockCodeResult = GetEqtSecurityByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The first of three replies returning aaAAAFundSdfDataTable, with GetFundByFundPrefixResponse
    ''' and GetFundByShadowFlagResponse. Code written against one of these tables reads the others
    ''' as well.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByCodeResponse
        
        ''' <summary>
        ''' The element is GetFundByCodeResult, holding an aaAAAFundSdfDataTable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByCodeResult As dsSDFTran.aaAAAFundSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundByCodeResult As dsSDFTran.aaAAAFundSdfDataTable)
            MyBase.New
            Me.GetFundByCodeResult = GetFundByCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAFundGrpAssignSdfDataTable, the same type as the two FundRptGrp replies further
    ''' down. Despite the similar name, it is not the aaAAAFundGrpSdfDataTable of the FundGroup
    ''' replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByFundGroupResponse
        
        ''' <summary>
        ''' Holds fund-group assignment rows. The type is aaAAAFundGrpAssignSdfDataTable, not
        ''' aaAAAFundGrpSdfDataTable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByFundGroupResult As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundByFundGroupResult As dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            MyBase.New
            Me.GetFundByFundGroupResult = GetFundByFundGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The prefix variant of the aaAAAFundSdfDataTable replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByFundPrefixResponse
        
        ''' <summary>
        ''' The element is GetFundByFundPrefixResult. Its type is identical to the result types of
        ''' GetFundByCode and GetFundByShadowFlag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByFundPrefixResult As dsSDFTran.aaAAAFundSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundByFundPrefixResult As dsSDFTran.aaAAAFundSdfDataTable)
            MyBase.New
            Me.GetFundByFundPrefixResult = GetFundByFundPrefixResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The shadow-flag variant, the third reply returning aaAAAFundSdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByShadowFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByShadowFlagResponse
        
        ''' <summary>
        ''' Nothing until filled. IsNullable True keeps a Nothing table visible as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByShadowFlagResult As dsSDFTran.aaAAAFundSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundByShadowFlagResult As dsSDFTran.aaAAAFundSdfDataTable)
            MyBase.New
            Me.GetFundByShadowFlagResult = GetFundByShadowFlagResult
        End Sub
    End Class
    
    ''' <summary>
    ''' One of three replies returning aaAAAFundGrpSdfDataTable, with
    ''' GetFundGroupByFundGrpTypeResponse and GetFundGroupResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByDARUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupByDARUserIDResponse
        
        ''' <summary>
        ''' The element is GetFundGroupByDARUserIDResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupByDARUserIDResult As dsSDFTran.aaAAAFundGrpSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundGroupByDARUserIDResult As dsSDFTran.aaAAAFundGrpSdfDataTable)
            MyBase.New
            Me.GetFundGroupByDARUserIDResult = GetFundGroupByDARUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The FundGrpType variant, with the same aaAAAFundGrpSdfDataTable result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByFundGrpTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupByFundGrpTypeResponse
        
        ''' <summary>
        ''' Shares its table type with GetFundGroupByDARUserIDResult and GetFundGroupResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupByFundGrpTypeResult As dsSDFTran.aaAAAFundGrpSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundGroupByFundGrpTypeResult As dsSDFTran.aaAAAFundGrpSdfDataTable)
            MyBase.New
            Me.GetFundGroupByFundGrpTypeResult = GetFundGroupByFundGrpTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns paaAAAFundGrpSdfLookUpDataTable, a lookup table type distinct from the
    ''' aaAAAFundGrpSdfDataTable of the other FundGroup replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupLookUpResponse
        
        ''' <summary>
        ''' The element is GetFundGroupLookUpResult. Its type has the leading p that the plain
        ''' FundGroup tables lack.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupLookUpResult As dsSDFTran.paaAAAFundGrpSdfLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundGroupLookUpResult As dsSDFTran.paaAAAFundGrpSdfLookUpDataTable)
            MyBase.New
            Me.GetFundGroupLookUpResult = GetFundGroupLookUpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered FundGroup reply, returning aaAAAFundGrpSdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupResponse
        
        ''' <summary>
        ''' The third field typed aaAAAFundGrpSdfDataTable in this set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupResult As dsSDFTran.aaAAAFundGrpSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundGroupResult As dsSDFTran.aaAAAFundGrpSdfDataTable)
            MyBase.New
            Me.GetFundGroupResult = GetFundGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAFundSdfLookUpDataTable, whose name lacks the leading p of the
    ''' paaAAAFundSdfLookUpDataTable returned by GetFundLookUpResponse. They are separate types, so
    ''' a table of one cannot be stored in the other's field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundListLookUpResponse
        
        ''' <summary>
        ''' The element is GetFundListLookUpResult, holding the aa-prefixed lookup table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundListLookUpResult As dsSDFTran.aaAAAFundSdfLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundListLookUpResult As dsSDFTran.aaAAAFundSdfLookUpDataTable)
            MyBase.New
            Me.GetFundListLookUpResult = GetFundListLookUpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns paaAAAFundSdfLookUpDataTable. Compare GetFundListLookUpResponse above, whose table
    ''' name starts with aa instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundLookUpResponse
        
        ''' <summary>
        ''' A p-prefixed lookup table, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundLookUpResult As dsSDFTran.paaAAAFundSdfLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundLookUpResult As dsSDFTran.paaAAAFundSdfLookUpDataTable)
            MyBase.New
            Me.GetFundLookUpResult = GetFundLookUpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAFundGrpAssignSdfDataTable, the table type also used by
    ''' GetFundByFundGroupResponse and GetFundRptGrpResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrpByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundRptGrpByFundCodeResponse
        
        ''' <summary>
        ''' The element is GetFundRptGrpByFundCodeResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundRptGrpByFundCodeResult As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundRptGrpByFundCodeResult As dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            MyBase.New
            Me.GetFundRptGrpByFundCodeResult = GetFundRptGrpByFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered FundRptGrp reply, the third one returning aaAAAFundGrpAssignSdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundRptGrpResponse
        
        ''' <summary>
        ''' Shares its type with GetFundByFundGroupResult and GetFundRptGrpByFundCodeResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundRptGrpResult As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundRptGrpResult As dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            MyBase.New
            Me.GetFundRptGrpResult = GetFundRptGrpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAFundTypeSdfDataTable, the only reply with this table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundTypeResponse
        
        ''' <summary>
        ''' The element is GetFundTypeResult. It is Nothing after the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundTypeResult As dsSDFTran.aaAAAFundTypeSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundTypeResult As dsSDFTran.aaAAAFundTypeSdfDataTable)
            MyBase.New
            Me.GetFundTypeResult = GetFundTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsSDFEquity.aaAAAImpureRatioPdfDataTable. This is the read side of the ImpRatio
    ''' replies, whose Upd and Delete forms return only a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetImpRatioByFundResponse
        
        ''' <summary>
        ''' The table type comes from dsSDFEquity although the wrapper name has no Eqt in it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetImpRatioByFundResult As dsSDFEquity.aaAAAImpureRatioPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetImpRatioByFundResult As dsSDFEquity.aaAAAImpureRatioPdfDataTable)
            MyBase.New
            Me.GetImpRatioByFundResult = GetImpRatioByFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund-and-stock form, returning the same aaAAAImpureRatioPdfDataTable type as
    ''' GetImpRatioByFundResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetImpRatioByFundStockResponse
        
        ''' <summary>
        ''' The element is GetImpRatioByFundStockResult. It is nullable for XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetImpRatioByFundStockResult As dsSDFEquity.aaAAAImpureRatioPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetImpRatioByFundStockResult As dsSDFEquity.aaAAAImpureRatioPdfDataTable)
            MyBase.New
            Me.GetImpRatioByFundStockResult = GetImpRatioByFundStockResult
        End Sub
    End Class
    
    ''' <summary>
    ''' A String reply. Unlike the Boolean results it carries IsNullable True, because a String can
    ''' be Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProductTypeByStockCodeResponse
        
        ''' <summary>
        ''' Nothing after the parameterless constructor. With IsNullable True, XmlSerializer writes
        ''' a Nothing string as a nil element, which stays distinct from an empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetProductTypeByStockCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string reference as given. Strings are immutable, so sharing the reference is
        ''' harmless.
        ''' </summary>
        Public Sub New(ByVal GetProductTypeByStockCodeResult As String)
            MyBase.New
            Me.GetProductTypeByStockCodeResult = GetProductTypeByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' One of three replies returning aaAAASecuritySdfDataTable, with
    ''' GetSecurityByStockCodeResponse and GetSecuritysByProductTypeResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByInactive99Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecurityByInactive99Response
        
        ''' <summary>
        ''' The element is GetSecurityByInactive99Result. The digits are part of the name and must
        ''' stay for the reply XML to match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityByInactive99Result As dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSecurityByInactive99Result As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.GetSecurityByInactive99Result = GetSecurityByInactive99Result
        End Sub
    End Class
    
    ''' <summary>
    ''' The stock-code form of the aaAAASecuritySdfDataTable replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecurityByStockCodeResponse
        
        ''' <summary>
        ''' A security table or Nothing, in the same type as the other two security replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityByStockCodeResult As dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSecurityByStockCodeResult As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.GetSecurityByStockCodeResult = GetSecurityByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns paaAAASecuritySdfLookUpDataTable, shared with GetSecurityLookUpResponse.
    ''' GetSecuritysByProductTypeResponse shares the ByProductType part of the name but returns the
    ''' full aaAAASecuritySdfDataTable instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecurityLookUpByProductTypeResponse
        
        ''' <summary>
        ''' The element is GetSecurityLookUpByProductTypeResult, holding the p-prefixed lookup
        ''' table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityLookUpByProductTypeResult As dsSDFTran.paaAAASecuritySdfLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSecurityLookUpByProductTypeResult As dsSDFTran.paaAAASecuritySdfLookUpDataTable)
            MyBase.New
            Me.GetSecurityLookUpByProductTypeResult = GetSecurityLookUpByProductTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered security lookup, with the same table type as the ByProductType lookup above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecurityLookUpResponse
        
        ''' <summary>
        ''' Nothing until assigned, and sent as nil when Nothing under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityLookUpResult As dsSDFTran.paaAAASecuritySdfLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSecurityLookUpResult As dsSDFTran.paaAAASecuritySdfLookUpDataTable)
            MyBase.New
            Me.GetSecurityLookUpResult = GetSecurityLookUpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The spelling Securitys appears in both the wrapper and the element, and it must stay exactly
    ''' so for the reply XML to match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecuritysByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecuritysByProductTypeResponse
        
        ''' <summary>
        ''' Holds the full aaAAASecuritySdfDataTable, not the lookup table of the similarly named
        ''' ByProductType lookup reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecuritysByProductTypeResult As dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSecuritysByProductTypeResult As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.GetSecuritysByProductTypeResult = GetSecuritysByProductTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAStrategySdfDataTable, shared with GetStrategySdfResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyByCodeResponse
        
        ''' <summary>
        ''' The element is GetStrategyByCodeResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyByCodeResult As dsSDFTran.aaAAAStrategySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStrategyByCodeResult As dsSDFTran.aaAAAStrategySdfDataTable)
            MyBase.New
            Me.GetStrategyByCodeResult = GetStrategyByCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The only Double result in this set, wrapped in GetStrategyPercentageResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyPercentageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyPercentageResponse
        
        ''' <summary>
        ''' Double is a value type, so it has no IsNullable marking. The parameterless constructor
        ''' leaves 0.0, which cannot be told apart from a zero the service actually returned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetStrategyPercentageResult As Double
        
        ''' <summary>
        ''' Starts the percentage at 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Double as given with no range check, so negative, infinite or NaN values pass
        ''' through unchanged.
        ''' </summary>
        Public Sub New(ByVal GetStrategyPercentageResult As Double)
            MyBase.New
            Me.GetStrategyPercentageResult = GetStrategyPercentageResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered strategy reply, returning aaAAAStrategySdfDataTable like
    ''' GetStrategyByCodeResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategySdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategySdfResponse
        
        ''' <summary>
        ''' The element is GetStrategySdfResult, which is Nothing until filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategySdfResult As dsSDFTran.aaAAAStrategySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStrategySdfResult As dsSDFTran.aaAAAStrategySdfDataTable)
            MyBase.New
            Me.GetStrategySdfResult = GetStrategySdfResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable. This table type is its own,
    ''' not the aaAAAStrategyStockSdfDataTable of the other StrategyStock replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeExchangeResponse
        
        ''' <summary>
        ''' Because the type differs from the other StrategyStock results, rows here need handling
        ''' written for this table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockByStrategyCodeExchangeResult As dsSDFTran.aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStrategyStockByStrategyCodeExchangeResult As dsSDFTran.aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable)
            MyBase.New
            Me.GetStrategyStockByStrategyCodeExchangeResult = GetStrategyStockByStrategyCodeExchangeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' One of three replies returning aaAAAStrategyStockSdfDataTable, with the StockCode variant
    ''' and GetStrategyStockSdfResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeResponse
        
        ''' <summary>
        ''' The element is GetStrategyStockByStrategyCodeResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockByStrategyCodeResult As dsSDFTran.aaAAAStrategyStockSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStrategyStockByStrategyCodeResult As dsSDFTran.aaAAAStrategyStockSdfDataTable)
            MyBase.New
            Me.GetStrategyStockByStrategyCodeResult = GetStrategyStockByStrategyCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The strategy-and-stock-code form, with the same aaAAAStrategyStockSdfDataTable result type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeStockCodeResponse
        
        ''' <summary>
        ''' Nullable table. A Nothing value travels as an explicit nil element under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockByStrategyCodeStockCodeResult As dsSDFTran.aaAAAStrategyStockSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStrategyStockByStrategyCodeStockCodeResult As dsSDFTran.aaAAAStrategyStockSdfDataTable)
            MyBase.New
            Me.GetStrategyStockByStrategyCodeStockCodeResult = GetStrategyStockByStrategyCodeStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered StrategyStock reply, the third with aaAAAStrategyStockSdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockSdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockSdfResponse
        
        ''' <summary>
        ''' Shares its type with the two By* StrategyStock results above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockSdfResult As dsSDFTran.aaAAAStrategyStockSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStrategyStockSdfResult As dsSDFTran.aaAAAStrategyStockSdfDataTable)
            MyBase.New
            Me.GetStrategyStockSdfResult = GetStrategyStockSdfResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns aaAAATaxPayerSdfDataTable, separate from the aaAAAAmlaTaxPayerSdfDataTable of the
    ''' GetAmlaTaxPayer replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxPayerByClientCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTaxPayerByClientCodeResponse
        
        ''' <summary>
        ''' The element is GetTaxPayerByClientCodeResult. It is Nothing after empty construction.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTaxPayerByClientCodeResult As dsSDFTran.aaAAATaxPayerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTaxPayerByClientCodeResult As dsSDFTran.aaAAATaxPayerSdfDataTable)
            MyBase.New
            Me.GetTaxPayerByClientCodeResult = GetTaxPayerByClientCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns tbl_aaAAAFundSDFAllDataTable, shared with GetTbl_aaAAAFundSDFResponse. The
    ''' ByFundCode form differs from it only in wrapper and element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAAFundSDFByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAAFundSDFByFundCodeResponse
        
        ''' <summary>
        ''' The element is GetTbl_aaAAAFundSDFByFundCodeResult, holding the tbl_-prefixed fund
        ''' table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaAAAFundSDFByFundCodeResult As dsSDFTran.tbl_aaAAAFundSDFAllDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTbl_aaAAAFundSDFByFundCodeResult As dsSDFTran.tbl_aaAAAFundSDFAllDataTable)
            MyBase.New
            Me.GetTbl_aaAAAFundSDFByFundCodeResult = GetTbl_aaAAAFundSDFByFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered form of the tbl_aaAAAFundSDFAll replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAAFundSDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAAFundSDFResponse
        
        ''' <summary>
        ''' Same table type as the ByFundCode reply above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaAAAFundSDFResult As dsSDFTran.tbl_aaAAAFundSDFAllDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTbl_aaAAAFundSDFResult As dsSDFTran.tbl_aaAAAFundSDFAllDataTable)
            MyBase.New
            Me.GetTbl_aaAAAFundSDFResult = GetTbl_aaAAAFundSDFResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns tbl_aaAAASecuritySDFAllDataTable, shared with GetTbl_aaAAASecuritySDFResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAASecuritySDFByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAASecuritySDFByStockCodeResponse
        
        ''' <summary>
        ''' The element is GetTbl_aaAAASecuritySDFByStockCodeResult at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaAAASecuritySDFByStockCodeResult As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTbl_aaAAASecuritySDFByStockCodeResult As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable)
            MyBase.New
            Me.GetTbl_aaAAASecuritySDFByStockCodeResult = GetTbl_aaAAASecuritySDFByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The unfiltered tbl_aaAAASecuritySDFAll reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAASecuritySDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAASecuritySDFResponse
        
        ''' <summary>
        ''' Nothing until filled. IsNullable True applies when XmlSerializer handles the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaAAASecuritySDFResult As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTbl_aaAAASecuritySDFResult As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable)
            MyBase.New
            Me.GetTbl_aaAAASecuritySDFResult = GetTbl_aaAAASecuritySDFResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The second String reply, shaped like GetProductTypeByStockCodeResponse: one nullable String
    ''' at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationMethodResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetValuationMethodResponse
        
        ''' <summary>
        ''' The element is GetValuationMethodResult. Nothing and an empty string are separate states
        ''' that a caller may need to check for apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetValuationMethodResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetValuationMethodResult As String)
            MyBase.New
            Me.GetValuationMethodResult = GetValuationMethodResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns dsProProFo.aaProSecurityPdfDataTable. Its wrapper,
    ''' GetaaProSecurityPdfByStockCodeResponse, keeps the aaPro prefix, unlike
    ''' GetBndSecurityByStockCode and its Csh, Der and Eqt siblings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaProSecurityPdfByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaProSecurityPdfByStockCodeResponse
        
        ''' <summary>
        ''' The element is GetaaProSecurityPdfByStockCodeResult, with its type taken from
        ''' dsProProFo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaProSecurityPdfByStockCodeResult As dsProProFo.aaProSecurityPdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaProSecurityPdfByStockCodeResult As dsProProFo.aaProSecurityPdfDataTable)
            MyBase.New
            Me.GetaaProSecurityPdfByStockCodeResult = GetaaProSecurityPdfByStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The Boolean reply for UpdImpRatio, the same shape as DeleteImpRatioResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdImpRatioResponse
        
        ''' <summary>
        ''' The element is UpdImpRatioResult. It reads False by default and has no nullable marking
        ''' as a value type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UpdImpRatioResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the update outcome in one step.
        ''' </summary>
        Public Sub New(ByVal UpdImpRatioResult As Boolean)
            MyBase.New
            Me.UpdImpRatioResult = UpdImpRatioResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The first of twelve Update* replies that close the set, all of them empty. Each wrapper
    ''' arrives with no child element, so none reports a count or a success flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAddressResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAddressResponse
        
        ''' <summary>
        ''' There is no field, so construction leaves nothing to initialise.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply. The UpdateAmlaControlPersonResponse wrapper alone confirms the call
    ''' returned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaControlPersonResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply for UpdateAmlaPrincipal, with no result member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaPrincipalResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply whose wrapper is UpdateAmlaResponse. It has no body member to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty UpdateAmlaTaggingResponse wrapper, carrying no data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaggingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaTaggingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply for UpdateAmlaTaxPayer, confirming only that a reply came back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaxPayerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaTaxPayerResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply for UpdateFundGroup, with no body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty UpdateFundResponse wrapper with nothing inside.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply for UpdateStrategy, with no result field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateStrategyResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply for UpdateStrategyStockSdf, whose wrapper is the only content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategyStockSdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateStrategyStockSdfResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply for UpdateTaxPayer, with no body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateTaxPayerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateTaxPayerResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The last empty Update* reply. The wrapper name UpdateaaAAAFundGrpSdfResponse carries the
    ''' aaAAA part exactly as written, and the reply XML must match it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaAAAFundGrpSdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateaaAAAFundGrpSdfResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
