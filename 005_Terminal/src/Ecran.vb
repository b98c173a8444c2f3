' Declares the designer-generated Windows Forms screen class, with forty labels in five named
' groups of eight, a timer, eight path strings and a set of string arrays as its form-level state.
' The constructor only builds the designer layout, and Dispose releases the designer's component
' container before handing off to the base form. None of the fields is read or written by the
' methods shown here.
Imports System.Threading
Imports System.Timers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Ecran
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The labels form five groups (LabReadyNR, LabReadyNB, LabNext, LabNextNR, LabNextNB), each
    ''' numbered 1 to 8; WithEvents lets methods attach to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents LabReadyNR1 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR2 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR3 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR4 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR5 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR6 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR7 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNR8 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB1 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB2 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB3 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB4 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB5 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB6 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB7 As System.Windows.Forms.Label
    Friend WithEvents LabReadyNB8 As System.Windows.Forms.Label
    Friend WithEvents LabNext1 As System.Windows.Forms.Label
    Friend WithEvents LabNext2 As System.Windows.Forms.Label
    Friend WithEvents LabNext3 As System.Windows.Forms.Label
    Friend WithEvents LabNext4 As System.Windows.Forms.Label
    Friend WithEvents LabNext5 As System.Windows.Forms.Label
    Friend WithEvents LabNext6 As System.Windows.Forms.Label
    Friend WithEvents LabNext7 As System.Windows.Forms.Label
    Friend WithEvents LabNext8 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR1 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR2 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR3 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR4 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR5 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR6 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR7 As System.Windows.Forms.Label
    Friend WithEvents LabNextNR8 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB1 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB2 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB3 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB4 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB5 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB6 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB7 As System.Windows.Forms.Label
    Friend WithEvents LabNextNB8 As System.Windows.Forms.Label

#Region "Variables"

#Region "Natif du HTML"

    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a thread-pool thread unless SynchronizingObject is
    ''' set, so updating these labels from that event needs Invoke onto the form's thread.
    ''' </summary>
    Dim aTimer As New System.Timers.Timer

    ''' <summary>
    ''' Starting as empty strings rather than Nothing lets string operations on these paths run
    ''' before any value is assigned.
    ''' </summary>
    Dim LabelPath1 As String = ""
    Dim LabelPath2 As String = ""
    Dim LabelPath3 As String = ""
    Dim LabelPath4 As String = ""
    Dim LabelPath5 As String = ""
    Dim LabelPath6 As String = ""
    Dim LabelPath7 As String = ""
    Dim LabelPath8 As String = ""

    Dim NomFich As String

    ''' <summary>
    ''' With no size given, Table holds Nothing until an array is assigned to it; saveTable4 is
    ''' declared the same way.
    ''' </summary>
    Dim Table() As String
    ''' <summary>
    ''' A bound of 9 gives ten elements, indices 0 to 9, each Nothing at first.
    ''' </summary>
    Dim saveTable1(9) As String
    Dim saveTable2(9) As String
    Dim saveTable3(9) As String
    Dim saveTable4() As String
    Dim saveTable5(9) As String
    Dim saveTable6(9) As String
    Dim saveTable7(9) As String
    Dim saveTable8(9) As String
    Dim tabTemp(9) As String

    Dim TailleLabels As Integer = 20
    Dim TaquetAvantCall As Integer = 2
#End Region

#End Region

    ''' <summary>
    ''' Other setup belongs after InitializeComponent, because the designer-declared controls are
    ''' built by that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form écrase la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the form has no non-visual components; disposing is False
        ' on the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's handle and child controls are released
        ' even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
