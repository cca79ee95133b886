' Stand-in for DevExpress (shared by the XtraGrid, XtraTreeList, XtraVerticalGrid and XtraPivotGrid stand-ins):
' reads and writes one field of a data source item (DataRowView, DataRow or object).
Imports System.ComponentModel

Namespace DevExpress.XtraGrid
    Friend Module GridData
        Friend Function ListOf(source As Object, member As String) As IList
            If source Is Nothing Then Return New ArrayList()
            Try
                Return If(TryCast(ListBindingHelper.GetList(source, If(member, "")), IList), New ArrayList())
            Catch ex As ArgumentException
                Return New ArrayList()
            End Try
        End Function
        Friend Function RowOf(item As Object) As DataRow
            If TypeOf item Is DataRowView Then Return DirectCast(item, DataRowView).Row
            Return TryCast(item, DataRow)
        End Function
        Friend Function GetField(item As Object, fieldName As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim row = RowOf(item)
            If row IsNot Nothing Then Return If(row.Table.Columns.Contains(fieldName) AndAlso row.HasVersion(DataRowVersion.Default), row(fieldName), Nothing)
            Return TypeDescriptor.GetProperties(item).Find(fieldName, True)?.GetValue(item)
        End Function
        Friend Sub SetField(item As Object, fieldName As String, value As Object)
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return
            Dim row = RowOf(item)
            If row IsNot Nothing Then
                If Not row.Table.Columns.Contains(fieldName) Then Return
                Dim dc = row.Table.Columns(fieldName)
                Dim v = value
                If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso dc.DataType IsNot GetType(String)) Then
                    v = DBNull.Value
                ElseIf Not TypeOf v Is DBNull AndAlso Not dc.DataType.IsInstanceOfType(v) Then
                    v = Convert.ChangeType(v, dc.DataType, Globalization.CultureInfo.CurrentCulture)
                End If
                row(fieldName) = v
                Return
            End If
            Dim pd = TypeDescriptor.GetProperties(item).Find(fieldName, True)
            If pd IsNot Nothing AndAlso Not pd.IsReadOnly Then pd.SetValue(item, value)
        End Sub
    End Module
End Namespace
