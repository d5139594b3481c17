Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' VB upper bounds are inclusive: 11 entries, indices 0 to 10.
    ''' </summary>
    Dim ListLVDefStyle14(10) As Integer
    Dim OneReparentLV As Integer = 0
    Dim LoadCompleteV As Integer = 0
    Dim PrevSelItem As Integer = 0
    Dim PrevSelItem2 As Integer = 0
    Dim IsSlideCng As Integer = 0
    ''' <summary>
    ''' Holds 8 entries, indices 0 to 7.
    ''' </summary>
    Dim PageSetIsLoad(7) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even when releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
