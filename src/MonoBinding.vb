Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Fills three gaps between the .NET data binding the forms were written for and Mono's, on which
''' the program runs here. MainMenu registers the check box conversion once at start; the forms call
''' the other two around AddNew and EndEdit.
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
    ''' Writes the text of every bound control of the form into the current row of its binding.
    ''' .NET's BindingSource.EndEdit does this itself; Mono's leaves out the values a form sets from
    ''' code (the new key, type code and defaults after AddNew), so the row keeps them empty. A value
    ''' that does not fit its column is left out, as .NET leaves it out of a formatted binding.
    ''' </summary>
    Public Sub p_WriteBindings(ByVal pControl As Control)
        For Each c As Control In pControl.Controls
            For Each b As Binding In c.DataBindings
                Try
                    b.WriteValue()
                Catch ex As Exception
                End Try
            Next
            p_WriteBindings(c)
        Next
    End Sub

    ''' <summary>
    ''' Makes the row just added by AddNew the current one, as .NET's BindingSource.AddNew does; Mono's
    ''' leaves the position on the old row. Its empty yes/no fields start unticked first, because
    ''' Mono cannot show an empty value in a bound check box.
    ''' </summary>
    Public Sub p_ShowNewRow(ByVal pSource As BindingSource, ByVal pNewRow As Object)
        Dim vRow As DataRow = CType(pNewRow, DataRowView).Row
        For Each vCol As DataColumn In vRow.Table.Columns
            If vCol.DataType Is GetType(Boolean) AndAlso vRow.IsNull(vCol) Then vRow(vCol) = False
        Next
        pSource.Position = pSource.IndexOf(pNewRow)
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
