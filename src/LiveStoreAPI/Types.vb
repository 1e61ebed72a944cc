Option Strict Off
Option Explicit On

Namespace LiveStoreAPI

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PushEventsCompletedEventHandler(ByVal sender As Object, ByVal e As PushEventsCompletedEventArgs)

End Namespace
