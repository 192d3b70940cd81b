Imports System.Data.SqlClient
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormReportNew
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Starts as Nothing, so code that reads it has to allow for no order being set.
    ''' </summary>
    Public OrderID As String = Nothing
    ''' <summary>
    ''' Starts False, so any check on it fails until something sets it to True.
    ''' </summary>
    Dim DEL_OK As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates every control declared above. Until it returns, those fields are
    ''' Nothing, so any setup that uses them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when this runs from the finalizer, where managed objects must not be
        ' touched. components is Nothing when the form holds nothing that needs a container, and
        ' AndAlso stops Dispose from being called on Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False, so the window handle and child
        ' controls are released in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
