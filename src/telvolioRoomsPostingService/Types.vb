Option Strict Off
Option Explicit On

Namespace telvolioRoomsPostingService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetRoomAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoomAccountsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetRoomInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoomInfoCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PostCallToRoomCompletedEventHandler(ByVal sender As Object, ByVal e As PostCallToRoomCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PostToRoomCompletedEventHandler(ByVal sender As Object, ByVal e As PostToRoomCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RoomSettlementCompletedEventHandler(ByVal sender As Object, ByVal e As RoomSettlementCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ErrorCode
        
        '''<remarks/>
        NoError = 0
        
        '''<remarks/>
        InvalidRoom = 1
        
        '''<remarks/>
        PostingNotAllowed = 2
        
        '''<remarks/>
        [Error] = 3
    End Enum
    
End Namespace
