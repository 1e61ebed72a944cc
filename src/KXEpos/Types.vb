Option Strict Off
Option Explicit On

Namespace KXEpos

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddRoomChargeCompletedEventHandler(ByVal sender As Object, ByVal e As AddRoomChargeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddSmartCardCompletedEventHandler(ByVal sender As Object, ByVal e As AddSmartCardCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CheckCardCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCardCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CheckEventCompletedEventHandler(ByVal sender As Object, ByVal e As CheckEventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CheckRoomOccupantCompletedEventHandler(ByVal sender As Object, ByVal e As CheckRoomOccupantCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EnableBarPostingCompletedEventHandler(ByVal sender As Object, ByVal e As EnableBarPostingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindDelegateByNameCompletedEventHandler(ByVal sender As Object, ByVal e As FindDelegateByNameCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetCurrentEventsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentEventsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetCurrentOccupantsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentOccupantsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://kxonline.co.uk/webservices/")>  _
    Partial Public Class KxError
    End Class
    
End Namespace
