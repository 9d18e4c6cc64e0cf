Namespace Global.TALMEBEX.Infrastructure.Control

    Public Enum AcceptedType
        Int32
        [Decimal]
    End Enum

    ''' <summary>
    ''' Keeps the entry settings of each text box and label that it extends. A text box given a
    ''' value type refuses a typed character that the type does not allow.
    ''' </summary>
    Public Class WICExtender
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.IExtenderProvider

        Private Class Settings
            Public Required As Boolean
            Public CanBeNegative As Boolean
            Public IntegerLength As Byte
            Public ValueType As AcceptedType?
        End Class

        Private ReadOnly _settings As New Dictionary(Of System.Windows.Forms.Control, Settings)

        Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
            Return TypeOf extendee Is TextBox OrElse TypeOf extendee Is Label
        End Function

        Private Function SettingsOf(ByVal control As System.Windows.Forms.Control) As Settings
            If Not _settings.ContainsKey(control) Then
                _settings.Add(control, New Settings())
            End If
            Return _settings(control)
        End Function

        Public Sub SetRequired(ByVal control As System.Windows.Forms.Control, ByVal value As Boolean)
            SettingsOf(control).Required = value
        End Sub

        Public Sub SetCanBeNegative(ByVal control As System.Windows.Forms.Control, ByVal value As Boolean)
            SettingsOf(control).CanBeNegative = value
        End Sub

        Public Sub SetIntegerLength(ByVal control As System.Windows.Forms.Control, ByVal value As Byte)
            SettingsOf(control).IntegerLength = value
        End Sub

        Public Sub SetValueType(ByVal control As System.Windows.Forms.Control, ByVal value As AcceptedType)
            If Not SettingsOf(control).ValueType.HasValue Then
                AddHandler control.KeyPress, AddressOf Control_KeyPress
            End If
            SettingsOf(control).ValueType = value
        End Sub

        ''' <summary>
        ''' Int32 takes digits, Decimal digits and one decimal separator; either takes a minus sign
        ''' only where CanBeNegative is True.
        ''' </summary>
        Private Sub Control_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            Dim control As System.Windows.Forms.Control = CType(sender, System.Windows.Forms.Control)
            Dim settings As Settings = _settings(control)
            Dim separator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

            If Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            If e.KeyChar = "-"c AndAlso settings.CanBeNegative Then Return
            If settings.ValueType = AcceptedType.Decimal AndAlso e.KeyChar.ToString() = separator AndAlso Not control.Text.Contains(separator) Then Return
            e.Handled = True
        End Sub

    End Class

    ''' <summary>
    ''' The binding that the designer adds to the pop-ups' controls.
    ''' </summary>
    Public Class WicBinding
        Inherits Binding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
        End Sub

    End Class

End Namespace
