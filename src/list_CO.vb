''' <summary>
''' Sets four shared fields on form_Main for whichever region menu item is checked. Overlay_Region,
''' Overlay_Size and Arm_Size get fixed constants for that region, and CO_Offset is picked from a
''' 28-entry table keyed by the Value of the item selected in drop_CO. The three region blocks are
''' separate If statements, not an ElseIf chain, so when several menu items are checked the JP block
''' runs last and overwrites EU, which overwrites US. If none is checked, all four fields keep
''' whatever they held before the call.
''' </summary>
Module list_CO

    Sub Load_CO_Offsets()

        ' The three region constants are set before the lookup, so they change even when the
        ' selected value matches no Case.
        If form_Main.menu_US.Checked = True Then
            form_Main.Overlay_Region = 36361568
            form_Main.Overlay_Size = 667071
            form_Main.Arm_Size = 1528227

            ' CType throws InvalidCastException if SelectedItem is not an
            ' ItemData.ValueDescriptionPair, and reading .Value throws NullReferenceException when
            ' nothing is selected. A Value outside 0 to 27 matches no Case and leaves CO_Offset at
            ' its previous value, while the region fields above are already updated.
            Select Case CType(form_Main.drop_CO.SelectedItem, ItemData.ValueDescriptionPair).Value
                ' Entries rise by a constant 544 per step, so CO_Offset equals 1390092 + 544 ×
                ' Value. For Value 3 that gives 1390092 + 1632 = 1391724, matching the Case 3
                ' line.
                Case Is = 0 : form_Main.CO_Offset = 1390092
                Case Is = 1 : form_Main.CO_Offset = 1390636
                Case Is = 2 : form_Main.CO_Offset = 1391180
                Case Is = 3 : form_Main.CO_Offset = 1391724
                Case Is = 4 : form_Main.CO_Offset = 1392268
                Case Is = 5 : form_Main.CO_Offset = 1392812
                Case Is = 6 : form_Main.CO_Offset = 1393356
                Case Is = 7 : form_Main.CO_Offset = 1393900
                Case Is = 8 : form_Main.CO_Offset = 1394444
                Case Is = 9 : form_Main.CO_Offset = 1394988
                Case Is = 10 : form_Main.CO_Offset = 1395532
                Case Is = 11 : form_Main.CO_Offset = 1396076
                Case Is = 12 : form_Main.CO_Offset = 1396620
                Case Is = 13 : form_Main.CO_Offset = 1397164
                Case Is = 14 : form_Main.CO_Offset = 1397708
                Case Is = 15 : form_Main.CO_Offset = 1398252
                Case Is = 16 : form_Main.CO_Offset = 1398796
                Case Is = 17 : form_Main.CO_Offset = 1399340
                Case Is = 18 : form_Main.CO_Offset = 1399884
                Case Is = 19 : form_Main.CO_Offset = 1400428
                Case Is = 20 : form_Main.CO_Offset = 1400972
                Case Is = 21 : form_Main.CO_Offset = 1401516
                Case Is = 22 : form_Main.CO_Offset = 1402060
                Case Is = 23 : form_Main.CO_Offset = 1402604
                Case Is = 24 : form_Main.CO_Offset = 1403148
                Case Is = 25 : form_Main.CO_Offset = 1403692
                Case Is = 26 : form_Main.CO_Offset = 1404236
                ' Last entry of the US table: 1390092 + 544 × 27 = 1404780.
                Case Is = 27 : form_Main.CO_Offset = 1404780
            End Select

        End If

        ' Same layout as the US block with different constants. It runs after the US block, so it
        ' overwrites those fields when both menus are checked.
        If form_Main.menu_EU.Checked = True Then
            form_Main.Overlay_Region = 36930752
            form_Main.Overlay_Size = 270175
            form_Main.Arm_Size = 1652355

            ' The cast and out-of-range rules of the US lookup apply here too.
            Select Case CType(form_Main.drop_CO.SelectedItem, ItemData.ValueDescriptionPair).Value
                ' The same 544 spacing applies from base 1508020. Value 10 gives 1508020 + 5440 =
                ' 1513460.
                Case Is = 0 : form_Main.CO_Offset = 1508020
                Case Is = 1 : form_Main.CO_Offset = 1508564
                Case Is = 2 : form_Main.CO_Offset = 1509108
                Case Is = 3 : form_Main.CO_Offset = 1509652
                Case Is = 4 : form_Main.CO_Offset = 1510196
                Case Is = 5 : form_Main.CO_Offset = 1510740
                Case Is = 6 : form_Main.CO_Offset = 1511284
                Case Is = 7 : form_Main.CO_Offset = 1511828
                Case Is = 8 : form_Main.CO_Offset = 1512372
                Case Is = 9 : form_Main.CO_Offset = 1512916
                Case Is = 10 : form_Main.CO_Offset = 1513460
                Case Is = 11 : form_Main.CO_Offset = 1514004
                Case Is = 12 : form_Main.CO_Offset = 1514548
                Case Is = 13 : form_Main.CO_Offset = 1515092
                Case Is = 14 : form_Main.CO_Offset = 1515636
                Case Is = 15 : form_Main.CO_Offset = 1516180
                Case Is = 16 : form_Main.CO_Offset = 1516724
                Case Is = 17 : form_Main.CO_Offset = 1517268
                Case Is = 18 : form_Main.CO_Offset = 1517812
                Case Is = 19 : form_Main.CO_Offset = 1518356
                Case Is = 20 : form_Main.CO_Offset = 1518900
                Case Is = 21 : form_Main.CO_Offset = 1519444
                Case Is = 22 : form_Main.CO_Offset = 1519988
                Case Is = 23 : form_Main.CO_Offset = 1520532
                Case Is = 24 : form_Main.CO_Offset = 1521076
                Case Is = 25 : form_Main.CO_Offset = 1521620
                Case Is = 26 : form_Main.CO_Offset = 1522164
                Case Is = 27 : form_Main.CO_Offset = 1522708
            End Select

        End If

        ' Tested last, so its values win whenever menu_JP is checked, whatever the other two menus
        ' show.
        If form_Main.menu_JP.Checked = True Then
            form_Main.Overlay_Region = 36457280
            form_Main.Overlay_Size = 614911
            form_Main.Arm_Size = 1624451

            ' As in the other blocks, an unmatched Value leaves CO_Offset unchanged, but the JP
            ' region fields above have already been set.
            Select Case CType(form_Main.drop_CO.SelectedItem, ItemData.ValueDescriptionPair).Value
                ' Base 1419692 with the same 544 step. Value 27 gives 1419692 + 14688 = 1434380,
                ' the last Case below.
                Case Is = 0 : form_Main.CO_Offset = 1419692
                Case Is = 1 : form_Main.CO_Offset = 1420236
                Case Is = 2 : form_Main.CO_Offset = 1420780
                Case Is = 3 : form_Main.CO_Offset = 1421324
                Case Is = 4 : form_Main.CO_Offset = 1421868
                Case Is = 5 : form_Main.CO_Offset = 1422412
                Case Is = 6 : form_Main.CO_Offset = 1422956
                Case Is = 7 : form_Main.CO_Offset = 1423500
                Case Is = 8 : form_Main.CO_Offset = 1424044
                Case Is = 9 : form_Main.CO_Offset = 1424588
                Case Is = 10 : form_Main.CO_Offset = 1425132
                Case Is = 11 : form_Main.CO_Offset = 1425676
                Case Is = 12 : form_Main.CO_Offset = 1426220
                Case Is = 13 : form_Main.CO_Offset = 1426764
                Case Is = 14 : form_Main.CO_Offset = 1427308
                Case Is = 15 : form_Main.CO_Offset = 1427852
                Case Is = 16 : form_Main.CO_Offset = 1428396
                Case Is = 17 : form_Main.CO_Offset = 1428940
                Case Is = 18 : form_Main.CO_Offset = 1429484
                Case Is = 19 : form_Main.CO_Offset = 1430028
                Case Is = 20 : form_Main.CO_Offset = 1430572
                Case Is = 21 : form_Main.CO_Offset = 1431116
                Case Is = 22 : form_Main.CO_Offset = 1431660
                Case Is = 23 : form_Main.CO_Offset = 1432204
                Case Is = 24 : form_Main.CO_Offset = 1432748
                Case Is = 25 : form_Main.CO_Offset = 1433292
                Case Is = 26 : form_Main.CO_Offset = 1433836
                Case Is = 27 : form_Main.CO_Offset = 1434380
            End Select

        End If

    End Sub

End Module
