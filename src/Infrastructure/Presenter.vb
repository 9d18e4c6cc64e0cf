Imports Microsoft.Practices.CompositeUI

Namespace Global.TALMEBEX.Infrastructure.Interface

    ''' <summary>
    ''' Base of the smart parts' presenters: the view that it drives, the work item that the host
    ''' gives it, and what it does to the view's form and to the mouse.
    ''' </summary>
    Public MustInherit Class Presenter(Of TView)

        Private ReadOnly _mouseFilter As New MouseMessageFilter()

        Public Property View As TView

        <ServiceDependency()> _
        Public Property WorkItem As WorkItem

        Public Overridable Sub OnViewReady()
        End Sub

        ''' <summary>
        ''' Closes the view's form, as its Close button does.
        ''' </summary>
        Protected Sub CloseView()
            DirectCast(CObj(View), System.Windows.Forms.Control).FindForm().Close()
        End Sub

        ''' <summary>
        ''' Drops the mouse messages to the application's windows until UnLockMouse.
        ''' </summary>
        Protected Sub LockMouse()
            Application.AddMessageFilter(_mouseFilter)
        End Sub

        Protected Sub UnLockMouse()
            Application.RemoveMessageFilter(_mouseFilter)
        End Sub

        Private Class MouseMessageFilter
            Implements IMessageFilter

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                ' WM_NCMOUSEMOVE to WM_NCXBUTTONDBLCLK and WM_MOUSEMOVE to WM_MOUSEHWHEEL.
                Return (m.Msg >= &HA0 AndAlso m.Msg <= &HAD) OrElse (m.Msg >= &H200 AndAlso m.Msg <= &H20E)
            End Function

        End Class

    End Class

    ''' <summary>
    ''' Event data that carries one value.
    ''' </summary>
    Public Class EventArgs(Of T)
        Inherits System.EventArgs

        Public Sub New(ByVal data As T)
            Me.Data = data
        End Sub

        Public ReadOnly Property Data As T

    End Class

End Namespace
