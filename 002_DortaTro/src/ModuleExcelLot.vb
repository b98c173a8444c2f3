' Asks for an import file through CherchFichImp and, unless the user backs out, saves the chosen
' path in the registry; the Excel and process-id fields are public module state that this code
' does not touch.
Imports VB = Microsoft.VisualBasic

Module ModuleExcelLot


    Public NamF As String
    Public xlApp As Excel.Application
    Public xlBook As Excel.Workbook
    Public xlSheet As Excel.Worksheet

#Region "Déclarations API Windows"
   Public ProcId As Object = 0
   Public ProcIdModExcellLot As Object = 0
   Public ProcIdInit As Object = 0
   Public ProcIdFrmFichExcel As Object = 0
#End Region

    Public Sub OuvreClassExcelLot()
        Try

            NamF = CherchFichImp()
            ' The literal "cancel" marks a backed-out choice, and the registry then keeps its
            ' previous value.
            If NamF = "cancel" Then Exit Sub

            'Enregistrement dans le registre du nom du dernier fichier
            My.Computer.Registry.SetValue(MonRegistre, "DerFichierExcel", _
     NamF _
     , Microsoft.Win32.RegistryValueKind.String)


        Catch ex As Exception
            ' Any failure, including the registry write, is reported through the legacy Err object
            ' rather than ex.
            MsgBox(Err.Description)
        End Try
    End Sub

End Module
