Option Strict On
Option Explicit On


Namespace RS_Security
    '''<summary>
    '''List all messages will be return at authentication
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ClassSecurity.AuthenticationResult", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Enum ClassSecurityAuthenticationResult
        
        '''<remarks/>
        WrongUserPass
        
        '''<remarks/>
        Authorized
        
        '''<remarks/>
        UserLocked
        
        '''<remarks/>
        UserInActive
        
        '''<remarks/>
        UserNotInValidPeriod
        
        '''<remarks/>
        Canceled
        
        '''<remarks/>
        ErrorHappened
        
        '''<remarks/>
        LockNotActive
        
        '''<remarks/>
        ClientVersionInValid
        
        '''<remarks/>
        PasswordExpired
        
        '''<remarks/>
        ExceedInactivePeriod
        
        '''<remarks/>
        Dormant
        
        '''<remarks/>
        Suspended
    End Enum
End Namespace
