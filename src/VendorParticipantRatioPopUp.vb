' Popup view that shows up to five vendor participant ratio rows for zip codes typed into five
' text boxes, with a presenter doing validation and the service call. The presenter is injected
' through the Presenter property, which also points its View back at this form, and must be set
' before the form loads. On load the zip-code binding source is bound to the presenter and the
' view is reset. Calculate validates, empties the result boxes, asks the presenter for data, then
' rebinds the five ratio binding sources. Clear resets the zip-code boxes, the presenter's zip
' codes and the status label.
Option Strict On
Option Explicit On

<Microsoft.Practices.CompositeUI.SmartParts.SmartPartAttribute()> _
Partial Public Class VendorParticipantRatioPopUp
    Inherits TALMEBEX.Infrastructure.Layout.BaseClass_Simple_Popup
    Implements IVendorParticipantRatioPopUp

#Region "  Members  "

    ''' <summary>
    ''' Set only by the Presenter property; OnLoad and every handler below dereference it, so it
    ''' must be assigned before the form loads.
    ''' </summary>
    Private _presenter As VendorParticipantRatioPopUpPresenter = Nothing

#End Region

#Region "  Properties  "

    ''' <summary>
    ''' CreateNew makes ObjectBuilder build a new presenter and assign it here; the setter links the
    ''' presenter's View back to this form so the presenter can reach BindData and
    ''' SetStatusBarError.
    ''' </summary>
    <Microsoft.Practices.ObjectBuilder.CreateNew()> _
    Public WriteOnly Property Presenter() As VendorParticipantRatioPopUpPresenter
        Set(ByVal value As VendorParticipantRatioPopUpPresenter)
            Me._presenter = value
            Me._presenter.View = Me
        End Set
    End Property

#End Region

#Region "  Constructor  "

    Public Sub New()

        ' A non-top-level form can be hosted inside another container, which OnLoad relies on when
        ' it uses ParentForm.
        Me.TopLevel = False

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        'No control box for this form
        Me.ParentForm.ControlBox = False

        ' The presenter is readied before bsZipCode binds to it and before FormatInitialView
        ' writes its zip codes; base OnLoad runs last so Load handlers see the reset view.
        Me._presenter.OnViewReady()

        Me.bsZipCode.DataSource = Me._presenter

        Me.FormatInitialView()

        MyBase.OnLoad(e)

    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.FormatInitialView()
        ' Passing Nothing blanks the status label.
        Me.SetStatusBarError(Nothing)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        'Close form
        Me.Close()

    End Sub

    Public Sub BindData() Implements IVendorParticipantRatioPopUp.BindData

        ' A Ratio that is Nothing binds that row to an empty list of ratios, so it shows nothing.
        If Not IsNothing(Me._presenter.Ratio1) Then
            Me.bsRatio1.DataSource = Me._presenter.Ratio1
        Else
            Me.bsRatio1.DataSource = GetType([Interface].BusinessEntities.cVendorParticipantRatio)
        End If
        If Not IsNothing(Me._presenter.Ratio2) Then
            Me.bsRatio2.DataSource = Me._presenter.Ratio2
        Else
            Me.bsRatio2.DataSource = GetType([Interface].BusinessEntities.cVendorParticipantRatio)
        End If
        If Not IsNothing(Me._presenter.Ratio3) Then
            Me.bsRatio3.DataSource = Me._presenter.Ratio3
        Else
            Me.bsRatio3.DataSource = GetType([Interface].BusinessEntities.cVendorParticipantRatio)
        End If
        If Not IsNothing(Me._presenter.Ratio4) Then
            Me.bsRatio4.DataSource = Me._presenter.Ratio4
        Else
            Me.bsRatio4.DataSource = GetType([Interface].BusinessEntities.cVendorParticipantRatio)
        End If
        If Not IsNothing(Me._presenter.Ratio5) Then
            Me.bsRatio5.DataSource = Me._presenter.Ratio5
        Else
            Me.bsRatio5.DataSource = GetType([Interface].BusinessEntities.cVendorParticipantRatio)
        End If

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Finally unlocks the mouse and resets the cursor even if validation or the service call
        ' throws.
        Try

            'lock mouse use
            Me._presenter.CallLockMouse()

            'show wait cursor
            Me.Cursor = Cursors.WaitCursor


            'Check the validation now
            If Me._presenter.Validate Then

                'Clear out fields
                Me.ClearFields()

                'Call the service
                Me._presenter.GetRatioData()

                'Bind the data
                Me.BindData()

            End If

        Finally

            'Show default cursor
            Me.Cursor = Cursors.Default

            'unlock mouse use
            Me._presenter.CallUnLockMouse()

        End Try

    End Sub

    Private Sub FormatInitialView()

        ' Result boxes are emptied first, then the zip-code boxes and the presenter's zip codes
        ' are reset, so the next Calculate starts from blank input.
        Me.ClearFields()
        Me.txtZipCode1.Text = ""
        Me.txtZipCode2.Text = ""
        Me.txtZipCode3.Text = ""
        Me.txtZipCode4.Text = ""
        Me.txtZipCode5.Text = ""

        Me._presenter.ZipCode1 = Nothing
        Me._presenter.ZipCode2 = Nothing
        Me._presenter.ZipCode3 = Nothing
        Me._presenter.ZipCode4 = Nothing
        Me._presenter.ZipCode5 = Nothing


    End Sub

    Private Sub ClearFields()

        Dim ctrl As System.Windows.Forms.Control

        ' Only direct children of the form are visited; text boxes nested inside panels or group
        ' boxes are not reached.
        For Each ctrl In Me.Controls

            If TypeOf ctrl Is System.Windows.Forms.TextBox Then
                ' Mid takes the first ten characters, so txtZipCode1 keeps its input while a box
                ' named txtRatio is emptied; any name shorter than ten characters never matches
                ' and is cleared.
                If Mid(ctrl.Name, 1, 10) = "txtZipCode" Then
                Else
                    ctrl.Text = ""
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Hands the view to callers as a plain Form through the interface.
    ''' </summary>
    Public Function GetForm() As System.Windows.Forms.Form Implements IVendorParticipantRatioPopUp.GetForm
        Return Me
    End Function

    ''' <summary>
    ''' Although Private, it implements the interface member, so outside code reaches it only
    ''' through IVendorParticipantRatioPopUp.
    ''' </summary>
    Private Sub SetStatusBarError(ByVal errorMessage As TALMEBEX.ErrorMessageController.Interface.BusinessEntities.cErrorMessage) Implements IVendorParticipantRatioPopUp.SetStatusBarError

        If errorMessage Is Nothing Then
            Me.lblBaseStatus.Text = String.Empty
            Return
        End If


        ' A non-null message puts its PublicErrorDc text in the status label.
        Me.lblBaseStatus.Text = errorMessage.PublicErrorDc

        If errorMessage.MessageBoxType Is Nothing Then
        Else
            Select Case errorMessage.MessageBoxType.Value

                Case Is <= 16

            End Select
        End If

    End Sub

End Class
