' Provides a display/value pair for combo box items and helpers that turn database values into
' usable defaults. GetSettings looks up a value by name in the Nop_Setting table through a typed
' table adapter. The Default and repl helpers map Nothing or DBNull to a fixed default. Several
' take their argument ByRef, so a non-numeric input is also overwritten with 0 in the caller's
' variable.
Imports RijnDaelEncrypter

Public Class ComboBoxItem
    Private m_display As String
    Private m_value As Long

    ''' <summary>
    ''' The value arrives as a String and is converted to Long on assignment, so "42" stores 42 and
    ''' a non-numeric string throws here.
    ''' </summary>
    Public Sub New(ByVal display As String, ByVal value As String)
        m_display = display
        m_value = value
    End Sub

    Public Property Display() As String
        Get
            Return m_display
        End Get
        Set(ByVal Value As String)
            m_display = Value
        End Set
    End Property

    Public Property Value() As Long
        Get
            Return m_value
        End Get
        Set(ByVal Value As Long)
            m_value = Value
        End Set
    End Property
End Class
Public Class clsCommon

    Public Function GetSettings(ByVal SettingName As String) As String
        Dim taSettings As New dsSettingsTableAdapters.Nop_SettingTableAdapter
        Try
            ' Only the first matching row is used; for a missing name the result is the name plus
            ' " Not Found", so "TaxRate" yields "TaxRate Not Found".
            Dim dtSettings As dsSettings.Nop_SettingDataTable = taSettings.GetDataByName(SettingName)
            If dtSettings.Rows.Count > 0 Then
                Return dtSettings.Rows(0).Item("Value").ToString
            Else
                Return SettingName + " Not Found"
            End If
        Catch ex As Exception

        End Try
    End Function


    Public Function replNulls(ByRef value As Object) As Object
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return ""
        End If
        Return value
    End Function

    Public Function replZero(ByRef value As Object) As Object
        ' The numeric check runs first, so anything non-numeric, such as "abc", is replaced by 0
        ' in the caller's variable and 0 is returned.
        If Not IsNumeric(value) Then
            value = 0
        End If
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return "0"
        End If
        Return value
    End Function

    Public Function DefaultTo10000(ByRef value As Object) As Integer
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return 10000
        End If
        ' Reached only for a non-null value; "abc" becomes 0 here and in the caller's variable,
        ' while "250" converts to 250 on return.
        If Not IsNumeric(value) Then
            value = 0
        End If
        Return value
    End Function

    Public Function DefaultTo1(ByRef value As Object) As Integer
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return 1
        End If
        If Not IsNumeric(value) Then
            value = 0
        End If
        Return value
    End Function

    Public Function DefaultTo0(ByRef value As Object) As Double
        If Not IsNumeric(value) Then
            value = 0
        End If
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return 0.0
        End If
        Return value
    End Function

    Public Function DefaultToFalse(ByRef value As Object) As Boolean
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return False
        End If
        Return value
    End Function

    Public Function DefaultToTrue(ByRef value As Object) As Boolean
        If value Is Nothing OrElse value.Equals(DBNull.Value) Then
            Return True
        End If
        Return value
    End Function

    Public Function FormatDec2(ByRef value As Double) As Double
        Try
            ' FormatNumber yields a two-decimal string with a leading zero and no grouping, which
            ' converts back to Double: 3.14159 gives "3.14" and returns 3.14, and 1234.5 gives
            ' "1234.50" with no separator.
            Return FormatNumber(value, 2, TriState.True, TriState.False, TriState.False)
        Catch ex As Exception
            Return value
        End Try
    End Function


End Class
