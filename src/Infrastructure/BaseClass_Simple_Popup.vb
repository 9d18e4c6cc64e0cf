Namespace Global.TALMEBEX.Infrastructure.Layout

    ''' <summary>
    ''' The form that the simple pop-ups inherit: a status bar along the bottom, and the labels for
    ''' who changed the record last and when.
    ''' </summary>
    Public Class BaseClass_Simple_Popup
        Inherits Form

        Protected lblBaseStatus As New Label() With {.Name = "lblBaseStatus", .Dock = DockStyle.Bottom, .BorderStyle = BorderStyle.Fixed3D}
        Protected lblModifiedUser As New Label() With {.Name = "lblModifiedUser", .AutoSize = True, .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left}
        Protected lblModifiedDate As New Label() With {.Name = "lblModifiedDate", .AutoSize = True, .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}

        Public Sub New()
            Me.lblModifiedUser.Location = New Point(4, Me.ClientSize.Height - 40)
            Me.lblModifiedDate.Location = New Point(Me.ClientSize.Width - 80, Me.ClientSize.Height - 40)
            Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblBaseStatus, Me.lblModifiedUser, Me.lblModifiedDate})
        End Sub

        ''' <summary>
        ''' A close checks only the boxes that a user can enter: Mono's close validates every child,
        ''' the disabled result boxes too, where .NET Framework checks only the focused one.
        ''' </summary>
        Public Overrides Function ValidateChildren() As Boolean
            Return Me.ValidateChildren(ValidationConstraints.Enabled)
        End Function

    End Class

End Namespace
