Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace LanriniaServiceReference
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetParameterListRequest
        
        ''' <summary>
        ''' With IsWrapped false, this member is itself the body element, GetParameterList in the
        ''' tempuri.org namespace. Changing its Name or Namespace changes the message on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetParameterList", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Body is stored as given, including Nothing.
        ''' </summary>
        Public Sub New(ByVal Body As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Partial Public Class GetParameterListRequestBody
        
        ''' <summary>
        ''' This part declares no data members, so the body carries no values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
