Imports System.Drawing.Printing
Partial Public Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Field initializers run after the base constructor and before this body, so the table is
    ''' already filled when InitializeComponent builds the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        'The follow-the-file timer: DortaTro's layout, linked for InitializeComponent, creates none.
        components = New System.ComponentModel.Container()
        Timer1 = New System.Windows.Forms.Timer(components)
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization and managed objects must
            ' not be touched. components stays Nothing when the form holds no container-owned
            ' components, so the check avoids a NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                ' This releases every component registered in the container, such as timers and
                ' tooltips, that would otherwise keep their resources.
                components.Dispose()
            End If
        Finally
            ' This must always run, whatever disposing is, so the window handle and the base
            ' form's resources are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
