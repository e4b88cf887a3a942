Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Fills three gaps between the .NET data binding the forms were written for and Mono's, on which
''' the program runs here. MainMenu registers the check box conversion once at start; the forms call
''' the others on loading and around AddNew and EndEdit.
''' </summary>
Public Module MonoBinding

    ''' <summary>
    ''' Lets a yes/no field show in a check box bound by its CheckState, as .NET's binding does; Mono's
    ''' has no conversion from Boolean to CheckState and fails on every move to another row.
    ''' </summary>
    Public Sub p_SetCheckStateBinding()
        TypeDescriptor.AddAttributes(GetType(Boolean), New TypeConverterAttribute(GetType(CheckStateConverter)))
    End Sub

    ''' <summary>
    ''' Writes the value of every control bound to the binding source into its current row, as
    ''' .NET's BindingSource.EndEdit does itself; Mono's leaves out the values a form sets from code
    ''' (new keys, type and status codes, defaults, looked-up addresses), so the row keeps them empty.
    ''' A value that does not fit its column is left out, as .NET leaves it out of a formatted binding.
    ''' </summary>
    Public Sub p_WriteBoundValues(ByVal f As Form, ByVal bs As BindingSource)
        For Each b As Binding In f.BindingContext(bs).Bindings
            Try
                b.WriteValue()
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Makes the row just added by AddNew the current one, as .NET's BindingSource.AddNew does; Mono's
    ''' leaves the position on the old row, and when the list was empty its controls keep the old
    ''' row's values, so they are read again from the new row. Its empty yes/no fields start
    ''' unticked first, because Mono cannot show an empty value in a bound check box.
    ''' </summary>
    Public Sub p_ShowNewRow(ByVal pSource As BindingSource, ByVal pNewRow As Object)
        Dim vRow As DataRow = CType(pNewRow, DataRowView).Row
        For Each vCol As DataColumn In vRow.Table.Columns
            If vCol.DataType Is GetType(Boolean) AndAlso vRow.IsNull(vCol) Then vRow(vCol) = False
        Next
        pSource.Position = pSource.IndexOf(pNewRow)
        For Each b As Binding In pSource.CurrencyManager.Bindings
            b.ReadValue()
        Next
    End Sub

    ''' <summary>
    ''' Turns formatting on for the data bindings of the control and all its children, as the
    ''' designer asked with Binding(..., True): Mono's Binding constructor drops that argument, and
    ''' without it showing a new row's empty (DBNull) columns throws instead of showing blanks.
    ''' Check boxes bound by CheckState to Yes/No columns get the conversion Windows does itself.
    ''' </summary>
    Public Sub p_FormatBindings(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            b.FormattingEnabled = True
            If b.PropertyName = "CheckState" Then
                AddHandler b.Format, AddressOf p_CheckStateFormat
                AddHandler b.Parse, AddressOf p_CheckStateParse
            End If
        Next
        For Each child As Control In c.Controls
            p_FormatBindings(child)
        Next
    End Sub
    Private Sub p_CheckStateFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then
            e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
        ElseIf IsDBNull(e.Value) Then
            e.Value = CheckState.Indeterminate
        End If
    End Sub
    Private Sub p_CheckStateParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is CheckState Then
            If CType(e.Value, CheckState) = CheckState.Indeterminate Then
                e.Value = DBNull.Value
            Else
                e.Value = (CType(e.Value, CheckState) = CheckState.Checked)
            End If
        End If
    End Sub

End Module

''' <summary>Converts yes/no to a check box state: True to Checked and False to Unchecked.</summary>
Public Class CheckStateConverter
    Inherits BooleanConverter

    Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
        Return destinationType Is GetType(CheckState) OrElse MyBase.CanConvertTo(context, destinationType)
    End Function

    Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
        If destinationType Is GetType(CheckState) Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
        Return MyBase.ConvertTo(context, culture, value, destinationType)
    End Function

End Class
