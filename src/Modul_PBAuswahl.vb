''' <summary>
''' Handles a selection made of panels, each wrapping a picture box, that share one parent
''' container; an orange background marks the selected panel and every other panel is transparent. A
''' click on a picture highlights its own parent panel. Update_Panel and Get_Panel_Selected match
''' panels by the number after the last underscore in the panel name, parsed as a Byte.
''' Get_Panel_Selected returns the first orange panel's number, or 0 when none is orange.
''' </summary>
Module Modul_PBAuswahl

    Public Sub PBAuswahl_ColBorder(ByVal PB As Object, ByVal e As System.EventArgs)

        Dim picBX As PictureBox = CType(PB, PictureBox)

        For Each C As Control In picBX.Parent.Parent.Controls
            If TypeOf C Is System.Windows.Forms.Panel Then
                If picBX.Parent Is C Then
                    C.BackColor = Color.Orange
                Else
                    C.BackColor = Color.Transparent
                End If
            End If
        Next
    End Sub

    Public Sub Update_Panel(ByVal Pnl As Panel, ByVal btSelect As Byte)

        For Each CONT As Control In Pnl.Controls
            If TypeOf CONT Is System.Windows.Forms.Panel Then
                Dim pnlBox As Panel = CType(CONT, Panel)
                pnlBox.BackColor = Color.Transparent
                Dim TagX() As String = Split(pnlBox.Name, "_")
                If CByte(TagX(TagX.Length - 1)) = btSelect Then
                    pnlBox.BackColor = Color.Orange
                End If
            End If
        Next
    End Sub

    Public Function Get_Panel_Selected(ByVal Pnl As Panel) As Byte

        Get_Panel_Selected = 0
        For Each CONT As Control In Pnl.Controls
            If TypeOf CONT Is System.Windows.Forms.Panel Then
                Dim pnlBox As Panel = CType(CONT, Panel)
                If pnlBox.BackColor = Color.Orange Then
                    Dim TagX() As String = Split(pnlBox.Name, "_")
                    Get_Panel_Selected = CType(TagX(TagX.Length - 1), Byte)
                    Exit For
                End If
            End If
        Next
        Return Get_Panel_Selected
    End Function

End Module
