' Refreshes up to eight display slots each time a System.Timers timer elapses, each slot driven by
' one file path. For every slot whose path is not empty, the handler reads an array from that file
' with ChargeTabDepuisFich. It passes that array to ChangeCoulSiChangé together with the slot's
' Label and the array kept from the slot's previous tick, then writes elements 0 to 9 into the
' slot's ten labels. Elements 2, 3, 5, 6, 8 and 9 go through FormateCHà42SiTapisSupà3 first, while
' 0, 1, 4 and 7 are shown as read. The shared field Table is reused by every slot in turn, while
' each slot keeps its own saveTableN between ticks.
Imports Terminal.ModFensatia

Partial Public Class Ecran
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slots are handled independently, in fixed order 1 to 8. An empty path skips that slot
    ''' entirely, so its labels keep their last text and its saved array stays unchanged. Every
    ''' loaded array needs at least ten elements (indices 0 to 9), or the indexing below throws.
    ''' </summary>
    Private Sub OnTimedEvent(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
        If LabelPath1 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath1)
            ' Runs before saveTable1 is overwritten, so it receives the array from this slot's
            ' previous tick. On the slot's first tick, saveTable1 still holds its initial value.
            ChangeCoulSiChangé(Label1, Table, saveTable1)
            ' After index 0, the indices group in threes: 1 to 3 feed the Called labels, 4 to 6
            ' the Ready labels and 7 to 9 the Next labels, each group in the order plain, NR, NB.
            LabCat1.Text = Table(0)
            LabCalled1.Text = Table(1)
            LabCalledNR1.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB1.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady1.Text = Table(4)
            LabReadyNR1.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB1.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext1.Text = Table(7)
            LabNextNR1.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB1.Text = FormateCHà42SiTapisSupà3(Table(9))
            ' Keeps this tick's array as the baseline for the next ChangeCoulSiChangé call. Moving
            ' this line above that call would make it receive the same array twice.
            saveTable1 = Table
        End If
        If LabelPath2 <> "" Then
            ' Same steps as slot 1, using slot 2's path, labels and saved array. Table now holds
            ' slot 2's array instead of slot 1's, which is why each slot stores its array in its
            ' own saveTableN before the next slot loads.
            Table = ChargeTabDepuisFich(LabelPath2)
            ChangeCoulSiChangé(Label2, Table, saveTable2)
            LabCat2.Text = Table(0)
            LabCalled2.Text = Table(1)
            LabCalledNR2.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB2.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady2.Text = Table(4)
            LabReadyNR2.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB2.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext2.Text = Table(7)
            LabNextNR2.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB2.Text = FormateCHà42SiTapisSupà3(Table(9))
            saveTable2 = Table
        End If
        If LabelPath3 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath3)
            ChangeCoulSiChangé(Label3, Table, saveTable3)
            LabCat3.Text = Table(0)
            LabCalled3.Text = Table(1)
            LabCalledNR3.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB3.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady3.Text = Table(4)
            LabReadyNR3.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB3.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext3.Text = Table(7)
            LabNextNR3.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB3.Text = FormateCHà42SiTapisSupà3(Table(9))
            saveTable3 = Table
        End If
        If LabelPath4 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath4)
            ChangeCoulSiChangé(Label4, Table, saveTable4)
            LabCat4.Text = Table(0)
            LabCalled4.Text = Table(1)
            LabCalledNR4.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB4.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady4.Text = Table(4)
            LabReadyNR4.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB4.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext4.Text = Table(7)
            LabNextNR4.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB4.Text = FormateCHà42SiTapisSupà3(Table(9))
            saveTable4 = Table
        End If
        If LabelPath5 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath5)
            ChangeCoulSiChangé(Label5, Table, saveTable5)
            LabCat5.Text = Table(0)
            LabCalled5.Text = Table(1)
            LabCalledNR5.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB5.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady5.Text = Table(4)
            LabReadyNR5.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB5.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext5.Text = Table(7)
            LabNextNR5.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB5.Text = FormateCHà42SiTapisSupà3(Table(9))
            saveTable5 = Table
        End If
        If LabelPath6 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath6)
            ChangeCoulSiChangé(Label6, Table, saveTable6)
            LabCat6.Text = Table(0)
            LabCalled6.Text = Table(1)
            LabCalledNR6.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB6.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady6.Text = Table(4)
            LabReadyNR6.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB6.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext6.Text = Table(7)
            LabNextNR6.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB6.Text = FormateCHà42SiTapisSupà3(Table(9))
            saveTable6 = Table
        End If
        If LabelPath7 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath7)
            ChangeCoulSiChangé(Label7, Table, saveTable7)
            LabCat7.Text = Table(0)
            LabCalled7.Text = Table(1)
            LabCalledNR7.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB7.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady7.Text = Table(4)
            LabReadyNR7.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB7.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext7.Text = Table(7)
            LabNextNR7.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB7.Text = FormateCHà42SiTapisSupà3(Table(9))
            saveTable7 = Table
        End If
        If LabelPath8 <> "" Then
            Table = ChargeTabDepuisFich(LabelPath8)
            ChangeCoulSiChangé(Label8, Table, saveTable8)
            LabCat8.Text = Table(0)
            LabCalled8.Text = Table(1)
            LabCalledNR8.Text = FormateCHà42SiTapisSupà3(Table(2))
            LabCalledNB8.Text = FormateCHà42SiTapisSupà3(Table(3))
            LabReady8.Text = Table(4)
            LabReadyNR8.Text = FormateCHà42SiTapisSupà3(Table(5))
            LabReadyNB8.Text = FormateCHà42SiTapisSupà3(Table(6))
            LabNext8.Text = Table(7)
            LabNextNR8.Text = FormateCHà42SiTapisSupà3(Table(8))
            LabNextNB8.Text = FormateCHà42SiTapisSupà3(Table(9))
            ' Last slot. The handler then returns until the next tick, leaving each non-empty
            ' slot's saved array ready for the next comparison.
            saveTable8 = Table
        End If

    End Sub

End Class
