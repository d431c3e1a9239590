Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace IWebCF
    
    ''' <summary>
    ''' Sign-in data sent as a message header with every request. The contract name and namespace
    ''' must match the service's type exactly, or the service will not read the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IWebAuthenticationHeader", [Namespace]:="http://schemas.datacontract.org/2004/07/DotNetNuke.Modules.IWebCF"),  _
     System.SerializableAttribute()>  _
    Public Class IWebAuthenticationHeader
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is excluded from runtime serialization, so members kept in ExtensionData are
        ''' lost on that path. They survive only through the data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization accept data in which this field is missing;
        ''' the field then keeps its default value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptedField As String
        
        ''' <summary>
        ''' The backing store for ModuleId. Code inside this class that writes the field directly
        ''' skips the equality check and raises no PropertyChanged, so outside callers should go
        ''' through the property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ModuleIdField As Integer
        
        ''' <summary>
        ''' The backing store for Password. It is a plain string held in memory for as long as this
        ''' header object lives, and it is sent in the header each time the object is attached to a
        ''' request.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        ''' <summary>
        ''' The backing store for PortalID. As an Integer it cannot be Nothing, so an unset portal
        ''' reads 0 and the property can't tell it apart from a portal whose id really is 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PortalIDField As Integer
        
        ''' <summary>
        ''' The backing store for UserID, with the same default of 0 as the other Integer fields
        ''' when nothing has been assigned or received.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As Integer
        
        ''' <summary>
        ''' The backing store for Username. It starts as Nothing, not an empty string, until a value
        ''' is assigned or read from a message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsernameField As String
        
        ''' <summary>
        ''' The backing store for WebPageCall. This class only stores the string and sends it; it
        ''' gives it no meaning of its own.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WebPageCallField As String
        
        ''' <summary>
        ''' This holds elements the service sends that this class does not declare. They are written
        ''' back when the object is sent again, so they are not dropped.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' This returns the stored object itself, so a caller who passes it to another
                ' instance shares the same unknown elements with that instance.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning Nothing discards any unknown elements received earlier, so they are
                ' not written back on the next send. Unlike the data members, this setter raises
                ' no PropertyChanged.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without a Name uses the property name as the element name, so renaming the
        ''' property changes the wire name. With no Order set, members go out in ordinal
        ''' alphabetical order: Encrypted, ModuleId, Password, PortalID, UserID, Username,
        ''' WebPageCall. UserID comes before Username because "I" (0x49) sorts before "n" (0x6E).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Encrypted() As String
            Get
                ' The getter has no side effects and raises nothing. It returns Nothing until a
                ' value is set or received.
                Return Me.EncryptedField
            End Get
            Set
                ' Strings are compared by reference, not by content. A different string instance
                ' with the same text still counts as a change and raises PropertyChanged.
                ' Assigning the same instance again raises nothing.
                If (Object.ReferenceEquals(Me.EncryptedField, value) <> true) Then
                    ' The field is updated before the event is raised, so a handler that reads
                    ' Encrypted back already sees the new value.
                    Me.EncryptedField = value
                    ' The name is passed as a literal. If the property is renamed and the literal
                    ' is not, listeners that filter by name keep waiting for the old name and miss
                    ' every change.
                    Me.RaisePropertyChanged("Encrypted")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same naming rule as the other members. ModuleId sorts between Encrypted and Password in
        ''' the element order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ModuleId() As Integer
            Get
                ' Returns 0 when no value was set and none was received.
                Return Me.ModuleIdField
            End Get
            Set
                ' Value types compare by value, so setting an equal number raises no event.
                If (Me.ModuleIdField.Equals(value) <> True) Then
                    ' The field is written only when the number differs. For example, going from 5
                    ' to 6 stores 6 and raises one event, while setting 6 again does nothing.
                    Me.ModuleIdField = value
                    ' The event fires after the store, so a handler that throws leaves the new
                    ' value in place and the exception reaches the caller of the setter.
                    Me.RaisePropertyChanged("ModuleId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Password is both a data member here and a body member of the create-user request, so it
        ''' appears on the wire in two different shapes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As String
            Get
                ' Returns the stored reference, which is Nothing until a value is assigned or
                ' received.
                Return Me.PasswordField
            End Get
            Set
                ' Reference comparison, as for the other strings: setting the same text from a
                ' newly built string still counts as a change.
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    ' The field holds the caller's string reference. Strings are immutable, so
                    ' later changes by the caller cannot alter it.
                    Me.PasswordField = value
                    ' Listeners learn only that Password changed. The event arguments carry the
                    ' property name, not the old or new value.
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is "PortalID" with a capital D, as spelled here. The service matches
        ''' element names case-sensitively, so changing the case changes the contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PortalID() As Integer
            Get
                ' Returns 0 when nothing was set or received.
                Return Me.PortalIDField
            End Get
            Set
                ' Integer.Equals compares values, so this test is the same as comparing with <>.
                If (Me.PortalIDField.Equals(value) <> True) Then
                    ' The new value is stored before notification, like in every other setter of
                    ' this class.
                    Me.PortalIDField = value
                    ' The literal must keep the property's exact spelling, including the capital
                    ' D.
                    Me.RaisePropertyChanged("PortalID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UserID sorts before Username in the element order because of the ordinal comparison,
        ''' even though the two names share the prefix "User".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserID() As Integer
            Get
                ' Returns 0 when no user id was set.
                Return Me.UserIDField
            End Get
            Set
                ' An equal value leaves the field unchanged and raises no event.
                If (Me.UserIDField.Equals(value) <> True) Then
                    ' The field is written only when the id really differs from the stored one.
                    Me.UserIDField = value
                    ' The event name matches the property name exactly.
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Username is one of the last members written, since only WebPageCall sorts after it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Username() As String
            Get
                ' Returns Nothing until assigned, not an empty string.
                Return Me.UsernameField
            End Get
            Set
                ' An empty string and Nothing are different references here, so going from Nothing
                ' to "" raises an event.
                If (Object.ReferenceEquals(Me.UsernameField, value) <> true) Then
                    ' The reference is kept as given; no trimming or validation happens.
                    Me.UsernameField = value
                    ' One event is raised for each reference change.
                    Me.RaisePropertyChanged("Username")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' WebPageCall sorts last of the seven data members and is written last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WebPageCall() As String
            Get
                ' Returns the stored string or Nothing.
                Return Me.WebPageCallField
            End Get
            Set
                ' Same reference test as for the other string members of this class.
                If (Object.ReferenceEquals(Me.WebPageCallField, value) <> true) Then
                    ' The value is stored without checks.
                    Me.WebPageCallField = value
                    ' Listeners are told after the field holds the new value.
                    Me.RaisePropertyChanged("WebPageCall")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is raised only by the setters below, never by deserialization, which writes the
        ''' fields directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Handlers run synchronously on the thread that called the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event-args object is built for each change, and handlers run one after another
            ' in the order they were attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' User data as the service sends it. Integer fields read 0 and strings read Nothing when the
    ''' element is absent, so a missing value cannot be told apart from a real 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserInfoDataContract", [Namespace]:="http://schemas.datacontract.org/2004/07/DotNetNuke.Modules.IWebCF"),  _
     System.SerializableAttribute()>  _
    Public Class UserInfoDataContract
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from runtime serialization, as in the header class, so unknown elements only
        ''' survive the data contract path.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Optional for runtime deserialization, so older serialized data without this member still
        ''' loads with 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AffiliateIDField As Integer
        
        ''' <summary>
        ''' The backing store for DisplayName. It holds Nothing when the service sends no value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisplayNameField As String
        
        ''' <summary>
        ''' The backing store for Email. It is kept as received, without format checks.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' The backing store for FirstName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstNameField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so a missing element reads as "not a super user" and can't
        ''' be told apart from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSuperUserField As Boolean
        
        ''' <summary>
        ''' The backing store for LastName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastNameField As String
        
        ''' <summary>
        ''' The backing store for Password as the service returns it. This class only stores it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        ''' <summary>
        ''' The backing store for PortalID, with 0 meaning both "absent" and "portal 0".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PortalIDField As Integer
        
        ''' <summary>
        ''' This is Nothing when the service sends no roles element, not an empty list.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RolesField As System.Collections.Generic.List(Of String)
        
        ''' <summary>
        ''' The backing store for UserID, which also reads 0 when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As Integer
        
        ''' <summary>
        ''' The backing store for Username.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsernameField As String
        
        ''' <summary>
        ''' Unknown elements received in a user record are kept here and sent back if this object is
        ''' serialized again.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the shared extension object, not a copy.
                Return Me.extensionDataField
            End Get
            Set
                ' Setting Nothing drops the retained unknown elements. No event is raised.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members are written in ordinal alphabetical order: AffiliateID, DisplayName, Email,
        ''' FirstName, IsSuperUser, LastName, Password, PortalID, Roles, UserID, Username. Adding a
        ''' member without an Order slots it into this sequence by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AffiliateID() As Integer
            Get
                ' Returns 0 when the service sent no affiliate id.
                Return Me.AffiliateIDField
            End Get
            Set
                ' Value comparison, so setting the same number again raises nothing.
                If (Me.AffiliateIDField.Equals(value) <> True) Then
                    ' The field is stored before the event.
                    Me.AffiliateIDField = value
                    ' The literal matches the property name, including the capital D.
                    Me.RaisePropertyChanged("AffiliateID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DisplayName sorts second in the element order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DisplayName() As String
            Get
                ' Returns Nothing when the element is missing.
                Return Me.DisplayNameField
            End Get
            Set
                ' Reference comparison: the same text in a new string instance still raises the
                ' event.
                If (Object.ReferenceEquals(Me.DisplayNameField, value) <> true) Then
                    ' The caller's string is stored as is.
                    Me.DisplayNameField = value
                    ' Notification follows the store.
                    Me.RaisePropertyChanged("DisplayName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Email is written third.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                ' Returns the stored reference.
                Return Me.EmailField
            End Get
            Set
                ' Nothing to "" or "" to Nothing counts as a change because the references differ.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    ' No format or length check is made here.
                    Me.EmailField = value
                    ' The event carries only the name "Email".
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FirstName is written fourth.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirstName() As String
            Get
                ' Returns Nothing until set or received.
                Return Me.FirstNameField
            End Get
            Set
                ' Same reference rule as the other string setters.
                If (Object.ReferenceEquals(Me.FirstNameField, value) <> true) Then
                    ' Stored without trimming.
                    Me.FirstNameField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("FirstName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsSuperUser sorts after FirstName because "I" comes after "F".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsSuperUser() As Boolean
            Get
                ' Returns False when nothing was received.
                Return Me.IsSuperUserField
            End Get
            Set
                ' Only a real flip between True and False raises an event.
                If (Me.IsSuperUserField.Equals(value) <> True) Then
                    ' The new flag is stored before notification.
                    Me.IsSuperUserField = value
                    ' The literal matches the property name exactly.
                    Me.RaisePropertyChanged("IsSuperUser")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' LastName is written sixth.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastName() As String
            Get
                ' Returns the stored string or Nothing.
                Return Me.LastNameField
            End Get
            Set
                ' Reference comparison on strings.
                If (Object.ReferenceEquals(Me.LastNameField, value) <> true) Then
                    ' Stored as given.
                    Me.LastNameField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("LastName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Password sorts between LastName and PortalID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As String
            Get
                ' Returns Nothing unless the service sent a value.
                Return Me.PasswordField
            End Get
            Set
                ' The same reference rule applies.
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    ' Stored without checks.
                    Me.PasswordField = value
                    ' Listeners get the name only, not the value.
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PortalID sorts before Roles because "P" precedes "R".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PortalID() As Integer
            Get
                ' Returns 0 when missing.
                Return Me.PortalIDField
            End Get
            Set
                ' Equal numbers raise nothing.
                If (Me.PortalIDField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.PortalIDField = value
                    ' The literal keeps the capital D.
                    Me.RaisePropertyChanged("PortalID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The roles list sorts ninth, between PortalID and UserID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Roles() As System.Collections.Generic.List(Of String)
            Get
                ' The live list is returned, so a caller who holds it shares it with this object,
                ' and later changes show up in both places.
                Return Me.RolesField
            End Get
            Set
                ' Only assigning a different list object is seen as a change. Adding to or
                ' removing from the current list in place raises no PropertyChanged.
                If (Object.ReferenceEquals(Me.RolesField, value) <> true) Then
                    ' The new list is stored as a reference; it is not copied.
                    Me.RolesField = value
                    ' One event is raised per list replacement, including when Nothing replaces a
                    ' list.
                    Me.RaisePropertyChanged("Roles")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UserID precedes Username in the ordinal order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserID() As Integer
            Get
                ' Returns 0 when no id was received.
                Return Me.UserIDField
            End Get
            Set
                ' Value comparison on Integer.
                If (Me.UserIDField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.UserIDField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Username is the last member written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Username() As String
            Get
                ' Returns Nothing until set or received.
                Return Me.UsernameField
            End Get
            Set
                ' Reference comparison on strings.
                If (Object.ReferenceEquals(Me.UsernameField, value) <> true) Then
                    ' Stored as given.
                    Me.UsernameField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("Username")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by the setters of this class; handlers attached on one instance see only
        ''' that instance's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notifications for properties of its own through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event-args object is built for every change, and handlers run on the caller's
            ' thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a path, a repository URL, a user and a TabModuleId exchanged with the service as one
    ''' setting. The names must match the service's contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SVNConfigInstance", [Namespace]:="http://schemas.datacontract.org/2004/07/DotNetNuke.Modules.IWebCF"),  _
     System.SerializableAttribute()>  _
    Public Class SVNConfigInstance
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from runtime serialization, like in the other contract classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The backing store for Path, stored as an uninterpreted string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathField As String
        
        ''' <summary>
        ''' The backing store for SvnUrl. No URL validation is done here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SvnUrlField As String
        
        ''' <summary>
        ''' The backing store for TabModuleId. It reads 0 when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TabModuleIdField As Integer
        
        ''' <summary>
        ''' The backing store for User.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserField As String
        
        ''' <summary>
        ''' Unknown elements in a setting record are kept here so they survive a round trip.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the shared extension object.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning Nothing drops the retained elements, and no event is raised.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members are written as Path, SvnUrl, TabModuleId, User. That ordinal order is the
        ''' declaration order here too, so the two can't be told apart from this class alone.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Path() As String
            Get
                ' Returns Nothing until set or received.
                Return Me.PathField
            End Get
            Set
                ' Reference comparison: an equal path in a new string still raises an event.
                If (Object.ReferenceEquals(Me.PathField, value) <> true) Then
                    ' Stored without normalising separators or case.
                    Me.PathField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("Path")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is "SvnUrl" with this exact casing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SvnUrl() As String
            Get
                ' Returns the stored string.
                Return Me.SvnUrlField
            End Get
            Set
                ' Same reference rule as the other strings.
                If (Object.ReferenceEquals(Me.SvnUrlField, value) <> true) Then
                    ' Stored as given.
                    Me.SvnUrlField = value
                    ' The literal matches the property name exactly.
                    Me.RaisePropertyChanged("SvnUrl")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The only Integer member of this class, so it is the only one that can't be Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TabModuleId() As Integer
            Get
                ' Returns 0 when absent.
                Return Me.TabModuleIdField
            End Get
            Set
                ' Value comparison; an equal id raises nothing.
                If (Me.TabModuleIdField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.TabModuleIdField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("TabModuleId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' User sorts last and is written last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property User() As String
            Get
                ' Returns Nothing until set.
                Return Me.UserField
            End Get
            Set
                ' Reference comparison on strings.
                If (Object.ReferenceEquals(Me.UserField, value) <> true) Then
                    ' Stored as given.
                    Me.UserField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("User")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here see changes only to this instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can reuse the same notification path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One new event-args object is built for each change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' File metadata as the service describes it. FileId is the value DownloadFile expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileInfoDataContract", [Namespace]:="http://schemas.datacontract.org/2004/07/DotNetNuke.Modules.IWebCF"),  _
     System.SerializableAttribute()>  _
    Public Class FileInfoDataContract
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from runtime serialization, like in the other contract classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The backing store for ContentType, stored as received.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContentTypeField As String
        
        ''' <summary>
        ''' The backing store for Extension. This class does not check that it agrees with FileName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExtensionField As String
        
        ''' <summary>
        ''' This reads 0 when the element is missing, so 0 cannot be told apart from an absent id.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileIdField As Integer
        
        ''' <summary>
        ''' The backing store for FileName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' The backing store for FolderId, which reads 0 when missing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FolderIdField As Integer
        
        ''' <summary>
        ''' The backing store for Height, which reads 0 when the service sends none.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeightField As Integer
        
        ''' <summary>
        ''' This is Date.MinValue when the service sends no value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastModifiedField As Date
        
        ''' <summary>
        ''' The backing store for Size, limited to the Integer range.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeField As Integer
        
        ''' <summary>
        ''' The backing store for Width, which reads 0 when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WidthField As Integer
        
        ''' <summary>
        ''' Unknown elements in a file record are kept here for round trips.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the shared extension object.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning Nothing drops retained elements and raises no event.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members are written as ContentType, Extension, FileId, FileName, FolderId, Height,
        ''' LastModified, Size, Width. FileId comes before FileName because "I" (0x49) sorts before
        ''' "N" (0x4E).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ContentType() As String
            Get
                ' Returns Nothing when absent.
                Return Me.ContentTypeField
            End Get
            Set
                ' Reference comparison on strings.
                If (Object.ReferenceEquals(Me.ContentTypeField, value) <> true) Then
                    ' Stored as given.
                    Me.ContentTypeField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("ContentType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Extension is written second.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Extension() As String
            Get
                ' Returns the stored string or Nothing.
                Return Me.ExtensionField
            End Get
            Set
                ' Same reference rule as the other strings.
                If (Object.ReferenceEquals(Me.ExtensionField, value) <> true) Then
                    ' Stored as given, with or without a leading dot.
                    Me.ExtensionField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("Extension")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FileId is written third, before FileName.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileId() As Integer
            Get
                ' Returns 0 if the service omitted the id.
                Return Me.FileIdField
            End Get
            Set
                ' Value comparison on Integer.
                If (Me.FileIdField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.FileIdField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("FileId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FileName is written fourth.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                ' Returns the stored string.
                Return Me.FileNameField
            End Get
            Set
                ' Reference comparison on strings.
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    ' Stored without path handling.
                    Me.FileNameField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FolderId sorts after FileName because "o" (0x6F) follows "i" (0x69).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FolderId() As Integer
            Get
                ' Returns 0 when missing.
                Return Me.FolderIdField
            End Get
            Set
                ' Value comparison on Integer.
                If (Me.FolderIdField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.FolderIdField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("FolderId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Height is written sixth.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Height() As Integer
            Get
                ' Returns 0 when the service sends no height.
                Return Me.HeightField
            End Get
            Set
                ' Equal values raise nothing.
                If (Me.HeightField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.HeightField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("Height")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' LastModified is written seventh.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastModified() As Date
            Get
                ' Returns Date.MinValue when nothing was received.
                Return Me.LastModifiedField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. A UTC value and a local value
                ' with the same ticks count as equal, so assigning one over the other raises no
                ' event and keeps the old Kind.
                If (Me.LastModifiedField.Equals(value) <> True) Then
                    ' The stored value keeps the Kind of the assigned Date.
                    Me.LastModifiedField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("LastModified")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Size is written eighth, between LastModified and Width.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Size() As Integer
            Get
                ' This is an Integer, so a size above Integer.MaxValue (2,147,483,647) cannot be
                ' represented.
                Return Me.SizeField
            End Get
            Set
                ' Value comparison on Integer.
                If (Me.SizeField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.SizeField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("Size")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Width is written last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Width() As Integer
            Get
                ' Returns 0 when absent.
                Return Me.WidthField
            End Get
            Set
                ' Equal values raise nothing.
                If (Me.WidthField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.WidthField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("Width")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers see changes only to this instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise their own notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One new event-args object is built per change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Folder id and name as the service describes them. FolderId is the same kind of value
    ''' UploadFileRequest takes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FolderInfoDataContract", [Namespace]:="http://schemas.datacontract.org/2004/07/DotNetNuke.Modules.IWebCF"),  _
     System.SerializableAttribute()>  _
    Public Class FolderInfoDataContract
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from runtime serialization, like in the other contract classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The backing store for FolderId, which reads 0 when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FolderIdField As Integer
        
        ''' <summary>
        ''' The backing store for FolderName, stored as received.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FolderNameField As String
        
        ''' <summary>
        ''' Unknown folder elements are kept here for round trips.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the shared extension object.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning Nothing drops retained elements and raises no event.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FolderId is written before FolderName because "I" (0x49) sorts before "N" (0x4E).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FolderId() As Integer
            Get
                ' Returns 0 when missing.
                Return Me.FolderIdField
            End Get
            Set
                ' Value comparison on Integer.
                If (Me.FolderIdField.Equals(value) <> True) Then
                    ' Stored before notification.
                    Me.FolderIdField = value
                    ' The literal matches the property name.
                    Me.RaisePropertyChanged("FolderId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FolderName is written second.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FolderName() As String
            Get
                ' Returns Nothing when absent.
                Return Me.FolderNameField
            End Get
            Set
                ' Reference comparison on strings.
                If (Object.ReferenceEquals(Me.FolderNameField, value) <> true) Then
                    ' Stored as given.
                    Me.FolderNameField = value
                    ' Notification after the store.
                    Me.RaisePropertyChanged("FolderName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers see changes only to this instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can reuse it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One new event-args object is built per change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name, namespaces and body Order values together fix the SOAP layout the service
    ''' expects. Renaming any of them or reordering the members makes the message no longer match
    ''' the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFileRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", IsWrapped:=true)>  _
    Public Class UploadFileRequest
        
        ''' <summary>
        ''' This goes into the SOAP envelope header rather than the body, so the sign-in travels
        ''' outside the wrapped request element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager")>  _
        Public Header As IWebAuthenticationHeader
        
        ''' <summary>
        ''' The whole file is held in one array and sent in one message. The file size is therefore
        ''' bounded by the message size limits of the bindings on both ends, and the full content
        ''' sits in memory during the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", Order:=0)>  _
        Public Content() As Byte
        
        ''' <summary>
        ''' The file name travels separately from the content, so the name is not taken from the
        ''' bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", Order:=1)>  _
        Public FileName As String
        
        ''' <summary>
        ''' This must be a folder id known to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", Order:=2)>  _
        Public FolderId As Integer
        
        ''' <summary>
        ''' The parameterless constructor leaves every member at its default, so Header and Content
        ''' are Nothing and FolderId is 0 until they are assigned, as the client overload does.
        ''' </summary>
        Public Sub New()
            ' Object's constructor does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills every member. Header is not checked, so a Nothing header is sent as it is.
        ''' </summary>
        Public Sub New(ByVal Header As IWebAuthenticationHeader, ByVal Content() As Byte, ByVal FileName As String, ByVal FolderId As Integer)
            ' Calls Object's constructor before the members are set.
            MyBase.New
            ' The header object is shared by reference, not copied, so later changes to it before
            ' sending affect this request.
            Me.Header = Header
            ' The caller's array becomes the message content by reference.
            Me.Content = Content
            ' The name is stored as given.
            Me.FileName = FileName
            ' The folder id is stored without checks.
            Me.FolderId = FolderId
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single FileId with the sign-in header, in the same header-plus-body layout as the
    ''' upload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FileIdRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", IsWrapped:=true)>  _
    Public Class FileIdRequest
        
        ''' <summary>
        ''' The header element takes the field's name, so renaming this field changes the header
        ''' element the service looks for.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager")>  _
        Public Header As IWebAuthenticationHeader
        
        ''' <summary>
        ''' The file is chosen by id alone. The body carries no folder or name for this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", Order:=0)>  _
        Public FileId As Integer
        
        ''' <summary>
        ''' Leaves Header as Nothing and FileId as 0 until they are set.
        ''' </summary>
        Public Sub New()
            ' Object's constructor does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members. A FileId of 0 is sent as 0 and is not rejected here.
        ''' </summary>
        Public Sub New(ByVal Header As IWebAuthenticationHeader, ByVal FileId As Integer)
            ' Calls Object's constructor first.
            MyBase.New
            ' The header is shared by reference with the caller.
            Me.Header = Header
            ' The id is copied as an Integer value.
            Me.FileId = FileId
        End Sub
    End Class
    
    ''' <summary>
    ''' The download reply. Its wrapper name must match the service's response element, or Value is
    ''' not filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_ArrayOfByte", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_ArrayOfByte
        
        ''' <summary>
        ''' This holds the whole downloaded file in one array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", Order:=0)>  _
        Public Value() As Byte
        
        ''' <summary>
        ''' Leaves Value as Nothing, which is also what a reply without the element produces.
        ''' </summary>
        Public Sub New()
            ' Object's constructor does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a reply be built with its bytes in place.
        ''' </summary>
        Public Sub New(ByVal Value() As Byte)
            ' Calls Object's constructor first.
            MyBase.New
            ' The array is stored by reference, not copied.
            Me.Value = Value
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a header-only request for the core service. It has no body members, so the wrapper
    ''' element goes out empty. The suffix 1 keeps the class name apart from IWebRequest, which uses
    ''' another namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/CoreService", IsWrapped:=true)>  _
    Public Class IWebRequest1
        
        ''' <summary>
        ''' The header is typed by its fully qualified name. Its namespace here is the core
        ''' service's, not the file manager's, so this header is not interchangeable with the one in
        ''' IWebRequest.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/CoreService")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
    End Class
    
    ''' <summary>
    ''' The same wrapper name as IWebResponseOf_String, but a different namespace, so the two
    ''' classes match different replies and can't be swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_String", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/CoreService", IsWrapped:=true)>  _
    Public Class IWebResponseOf_String1
        
        ''' <summary>
        ''' Nothing when the reply omits the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/CoreService", Order:=0)>  _
        Public Value As String
    End Class
    
    ''' <summary>
    ''' A request carrying only the sign-in header, so the body wrapper is empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFolderRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class AddFolderRequest
        
        ''' <summary>
        ''' The header element is named after this field, in the file manager namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
    End Class
    
    ''' <summary>
    ''' A reply shape with no members. Only the wrapper element is matched, and no data comes back
    ''' in it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFolderResponse", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class AddFolderResponse
    End Class
    
    ''' <summary>
    ''' A header-only request in the file manager namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CopyFileRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class CopyFileRequest
        
        ''' <summary>
        ''' The header element is named after this field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
    End Class
    
    ''' <summary>
    ''' The string reply for the file manager namespace. It shares its wrapper name with
    ''' IWebResponseOf_String1 and IWebResponseOf_String2, so only the namespace tells them apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_String", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_String
        
        ''' <summary>
        ''' Nothing when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As String
    End Class
    
    ''' <summary>
    ''' Wraps one folder id with the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FolderIdRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class FolderIdRequest
        
        ''' <summary>
        ''' The header element is named after this field, in the file manager namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' Sent as 0 if left unset; no default other than 0 applies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public FolderId As Integer
    End Class
    
    ''' <summary>
    ''' A Boolean reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_Boolean", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_Boolean
        
        ''' <summary>
        ''' Reads False when the element is missing, so a missing value and an explicit False look
        ''' the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As Boolean
    End Class
    
    ''' <summary>
    ''' A reply carrying a list of file records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_ListOf_FileInfoDataContract", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_ListOf_FileInfoDataContract
        
        ''' <summary>
        ''' Can be Nothing as well as empty, so callers should check for both before looping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As System.Collections.Generic.List(Of SVNControlIWebCF.IWebCF.FileInfoDataContract)
    End Class
    
    ''' <summary>
    ''' The same wrapper name as FileIdRequest, but in the file manager namespace, so it matches a
    ''' different operation. The suffix 1 only separates the class names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FileIdRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class FileIdRequest1
        
        ''' <summary>
        ''' The header element is named after this field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' Sent as 0 if left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public FileId As Integer
    End Class
    
    ''' <summary>
    ''' A reply carrying one file record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_FileInfoDataContract", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_FileInfoDataContract
        
        ''' <summary>
        ''' Nothing when the service sends no record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As SVNControlIWebCF.IWebCF.FileInfoDataContract
    End Class
    
    ''' <summary>
    ''' A reply carrying a list of folder records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_ListOf_FolderInfoDataContract", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_ListOf_FolderInfoDataContract
        
        ''' <summary>
        ''' Can be Nothing as well as empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As System.Collections.Generic.List(Of SVNControlIWebCF.IWebCF.FolderInfoDataContract)
    End Class
    
    ''' <summary>
    ''' A reply carrying one folder record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_FolderInfoDataContract", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_FolderInfoDataContract
        
        ''' <summary>
        ''' Nothing when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As SVNControlIWebCF.IWebCF.FolderInfoDataContract
    End Class
    
    ''' <summary>
    ''' A header-only request in the file manager namespace, with an empty body wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebRequest
        
        ''' <summary>
        ''' The header element is named after this field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
    End Class
    
    ''' <summary>
    ''' A 64-bit integer reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_Int64", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_Int64
        
        ''' <summary>
        ''' A Long covers values up to 9,223,372,036,854,775,807, far beyond the 2,147,483,647 limit
        ''' of the Integer Size in FileInfoDataContract. It reads 0 when missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Value As Long
    End Class
    
    ''' <summary>
    ''' Carries one Boolean argument with the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebRequestOf_Boolean", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebRequestOf_Boolean
        
        ''' <summary>
        ''' The header element is named after this field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' Sent as False when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Parameter1 As Boolean
    End Class
    
    ''' <summary>
    ''' Carries one string argument with the header in the file manager namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebRequestOf_String", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", IsWrapped:=true)>  _
    Public Class IWebRequestOf_String
        
        ''' <summary>
        ''' The header element is named after this field.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' Sent as an absent or nil element when left as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", Order:=0)>  _
        Public Parameter1 As String
    End Class
    
    ''' <summary>
    ''' An empty reply shape for the upload. The convenience UploadFile overload returns nothing
    ''' because this carries nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFileResponse", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", IsWrapped:=true)>  _
    Public Class UploadFileResponse
    End Class
    
    ''' <summary>
    ''' The same wrapper name as IWebRequestOf_String, but in the user manager namespace. The suffix
    ''' 1 separates the class names only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebRequestOf_String", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", IsWrapped:=true)>  _
    Public Class IWebRequestOf_String1
        
        ''' <summary>
        ''' The header element is named after this field, in the user manager namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' A single string argument, sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=0)>  _
        Public Parameter1 As String
    End Class
    
    ''' <summary>
    ''' A reply carrying one user record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_UserInfoDataContract", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_UserInfoDataContract
        
        ''' <summary>
        ''' Nothing when the service sends no record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=0)>  _
        Public Value As SVNControlIWebCF.IWebCF.UserInfoDataContract
    End Class
    
    ''' <summary>
    ''' Sends the new user's fields in a fixed order: DisplayName 0, Email 1, FirstName 2, LastName
    ''' 3, Password 4, Username 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateUserRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", IsWrapped:=true)>  _
    Public Class CreateUserRequest
        
        ''' <summary>
        ''' The header element is named after this field, in the user manager namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' Order 0 places this first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=0)>  _
        Public DisplayName As String
        
        ''' <summary>
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=1)>  _
        Public Email As String
        
        ''' <summary>
        ''' Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=2)>  _
        Public FirstName As String
        
        ''' <summary>
        ''' Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=3)>  _
        Public LastName As String
        
        ''' <summary>
        ''' Order 4, stored as a plain string field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=4)>  _
        Public Password As String
        
        ''' <summary>
        ''' Order 5, the last body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=5)>  _
        Public Username As String
    End Class
    
    ''' <summary>
    ''' The user manager string reply. It shares its wrapper name with the other two string replies
    ''' and differs only in namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_String", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", IsWrapped:=true)>  _
    Public Class IWebResponseOf_String2
        
        ''' <summary>
        ''' Nothing when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", Order:=0)>  _
        Public Value As String
    End Class
    
    ''' <summary>
    ''' A WCF client for the file transfer service. After a failed call the channel can be left
    ''' Faulted and unusable, so a new client is needed. A faulted client should be aborted, since
    ''' closing it throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WebFileTransferManagerClient
        Inherits System.ServiceModel.ClientBase(Of SVNControlIWebCF.IWebCF.IWebFileTransferManager)
        Implements SVNControlIWebCF.IWebCF.IWebFileTransferManager
        
        ''' <summary>
        ''' This reads the single endpoint configured for this contract. ClientBase throws if there
        ''' is none, or if more than one endpoint matches without a name.
        ''' </summary>
        Public Sub New()
            ' ClientBase reads the endpoint for this contract from configuration.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This name must match an endpoint name in the application configuration, or the
        ''' constructor throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name selects one of several endpoints that may be configured for the same
            ' contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' This address replaces the one in the named configuration, while the binding still comes
        ''' from that configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string is parsed into an endpoint address, and a malformed address throws.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The same as the string overload above, but takes a ready EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Passes the address object on unchanged.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration file is read; the binding and address given here are used as they are.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Lets the client run without any configuration entries.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by default, so callers usually see only the plain overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadFile(ByVal request As SVNControlIWebCF.IWebCF.UploadFileRequest) As SVNControlIWebCF.IWebCF.UploadFileResponse Implements SVNControlIWebCF.IWebCF.IWebFileTransferManager.UploadFile
            ' The channel is created and opened on first use. Errors from the service or the
            ' transport come back as exceptions, not as a return value.
            Return MyBase.Channel.UploadFile(request)
        End Function
        
        ''' <summary>
        ''' A convenience overload that builds the request from plain arguments. It returns nothing,
        ''' and a failed upload is reported only by an exception.
        ''' </summary>
        Public Sub UploadFile(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader, ByVal Content() As Byte, ByVal FileName As String, ByVal FolderId As Integer)
            ' A fresh request is built for each call, so no state is shared between calls.
            Dim inValue As SVNControlIWebCF.IWebCF.UploadFileRequest = New SVNControlIWebCF.IWebCF.UploadFileRequest()
            ' Each upload carries its own header. Nothing is cached between calls.
            inValue.Header = Header
            ' The caller's array is placed in the request by reference.
            inValue.Content = Content
            ' The name is passed as given.
            inValue.FileName = FileName
            ' The folder id is passed as given.
            inValue.FolderId = FolderId
            ' The call goes through the contract interface so that it reaches the message-contract
            ' overload above, which builds the SOAP message with the header.
            Dim retVal As SVNControlIWebCF.IWebCF.UploadFileResponse = CType(Me,SVNControlIWebCF.IWebCF.IWebFileTransferManager).UploadFile(inValue)
        End Sub
        
        ''' <summary>
        ''' The download counterpart of UploadFile. It works on the message contract types directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadFile(ByVal request As SVNControlIWebCF.IWebCF.FileIdRequest) As SVNControlIWebCF.IWebCF.IWebResponseOf_ArrayOfByte Implements SVNControlIWebCF.IWebCF.IWebFileTransferManager.DownloadFile
            ' Like UploadFile, this opens the channel on first use and surfaces failures as
            ' exceptions.
            Return MyBase.Channel.DownloadFile(request)
        End Function
        
        ''' <summary>
        ''' A convenience overload that returns just the file bytes from the wrapped response.
        ''' </summary>
        Public Function DownloadFile(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader, ByVal FileId As Integer) As Byte()
            ' The header must be set on every call; the client keeps none of its own.
            Dim inValue As SVNControlIWebCF.IWebCF.FileIdRequest = New SVNControlIWebCF.IWebCF.FileIdRequest()
            ' The caller's header object goes into the request by reference.
            inValue.Header = Header
            ' FileId is copied as given; no range check is made here.
            inValue.FileId = FileId
            ' This goes through the interface for the same reason as in UploadFile.
            Dim retVal As SVNControlIWebCF.IWebCF.IWebResponseOf_ArrayOfByte = CType(Me,SVNControlIWebCF.IWebCF.IWebFileTransferManager).DownloadFile(inValue)
            ' If the response carries no Value element, the field stays Nothing and Nothing is
            ' returned, not an empty array. Callers must check for it before using the bytes.
            Return retVal.Value
        End Function
    End Class
End Namespace
