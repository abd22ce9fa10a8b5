' Gives hover feedback for groups of picture-box icons, and closes combo-box lists when a key is
' pressed. Each MouseEnter handler gives the entered icon a FixedSingle border and sets its
' siblings in the same group to None. Each MouseLeave handler clears the borders of its group. The
' training, journal, qualified and Cme groups have three icons each; the physical, fit-test and
' print-tag/ID-card groups have two. The icons share no state beyond their BorderStyle properties,
' so no handler depends on the order in which the events arrive.
Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

    '!~~ ALL GRAPHICS LOGIC ~~!
    '**************************
    'START OF GRAPHICS LOGIC***


    Private Sub PicDeleteTraining_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteTraining.MouseEnter
        ' The two sibling icons are cleared whatever their current state. After this handler runs,
        ' the hovered icon is the only framed member of the training trio, even if an earlier
        ' Leave event did not clear a frame.
        Try
            ' Any exception from these assignments is absorbed by the empty Catch. Borders already
            ' set before the failing line keep their new values.
            PicDeleteTraining.BorderStyle = BorderStyle.FixedSingle
            PicAddTraining.BorderStyle = BorderStyle.None
            PicPrintTraining.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' This does the same as the delete handler, but the frame goes to the print icon. The two
    ''' siblings are reset first and the frame is applied last; since they are different controls,
    ''' the order does not change the result.
    ''' </summary>
    Private Sub PicPrintTraining_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintTraining.MouseEnter
        Try
            PicDeleteTraining.BorderStyle = BorderStyle.None
            PicAddTraining.BorderStyle = BorderStyle.None
            PicPrintTraining.BorderStyle = BorderStyle.FixedSingle
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Leaving one icon clears the whole trio, not only the icon being left. The group therefore
    ''' ends with no frame, even if a sibling was still marked.
    ''' </summary>
    Private Sub PicAddTraining_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddTraining.MouseLeave
        Try
            PicAddTraining.BorderStyle = BorderStyle.None
            PicDeleteTraining.BorderStyle = BorderStyle.None
            PicPrintTraining.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' This is identical to the add and print leave handlers, so leaving any training icon gives
    ''' the same all-clear result.
    ''' </summary>
    Private Sub PicDeleteTraining_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteTraining.MouseLeave
        Try
            PicAddTraining.BorderStyle = BorderStyle.None
            PicDeleteTraining.BorderStyle = BorderStyle.None
            PicPrintTraining.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Example: the pointer moves from the delete icon to the print icon. Delete's Leave clears all
    ''' three, then print's Enter frames print alone.
    ''' </summary>
    Private Sub PicPrintTraining_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintTraining.MouseLeave
        Try
            PicAddTraining.BorderStyle = BorderStyle.None
            PicDeleteTraining.BorderStyle = BorderStyle.None
            PicPrintTraining.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The journal trio follows the same rule as the training trio: one frame on the entered icon,
    ''' and the other two reset.
    ''' </summary>
    Private Sub PicAddJournal_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddJournal.MouseEnter
        Try
            PicAddJournal.BorderStyle = BorderStyle.FixedSingle
            PicDeleteJournal.BorderStyle = BorderStyle.None
            PicPrintJournal.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The delete journal icon gets the frame, and the add and print journal icons are reset in the
    ''' same step.
    ''' </summary>
    Private Sub PicDeleteJournal_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteJournal.MouseEnter
        Try
            PicDeleteJournal.BorderStyle = BorderStyle.FixedSingle
            PicAddJournal.BorderStyle = BorderStyle.None
            PicPrintJournal.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' If a previous Leave did not arrive, this Enter still removes any stale journal frame from
    ''' add or delete.
    ''' </summary>
    Private Sub PicPrintJournal_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintJournal.MouseEnter
        Try
            PicDeleteJournal.BorderStyle = BorderStyle.None
            PicAddJournal.BorderStyle = BorderStyle.None
            PicPrintJournal.BorderStyle = BorderStyle.FixedSingle
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Leave resets all three journal icons, so the group is never left with a frame once the
    ''' pointer has exited any of them.
    ''' </summary>
    Private Sub PicAddJournal_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddJournal.MouseLeave
        Try
            PicAddJournal.BorderStyle = BorderStyle.None
            PicDeleteJournal.BorderStyle = BorderStyle.None
            PicPrintJournal.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDeleteJournal_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteJournal.MouseLeave
        Try
            PicAddJournal.BorderStyle = BorderStyle.None
            PicDeleteJournal.BorderStyle = BorderStyle.None
            PicPrintJournal.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' This matches the other journal leave handlers line for line. A change to the group's leave
    ''' behaviour has to be made in all three.
    ''' </summary>
    Private Sub PicPrintJournal_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintJournal.MouseLeave
        Try
            PicAddJournal.BorderStyle = BorderStyle.None
            PicDeleteJournal.BorderStyle = BorderStyle.None
            PicPrintJournal.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The qualified trio uses the same highlight-one, clear-the-rest pattern as the training and
    ''' journal groups.
    ''' </summary>
    Private Sub PicAddQualified_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddQualified.MouseEnter
        Try
            PicAddQualified.BorderStyle = BorderStyle.FixedSingle
            PicDeleteQualified.BorderStyle = BorderStyle.None
            PicPrintQualified.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The entered delete icon is framed, and add and print are forced to None.
    ''' </summary>
    Private Sub PicDeleteQualified_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteQualified.MouseEnter
        Try
            PicDeleteQualified.BorderStyle = BorderStyle.FixedSingle
            PicAddQualified.BorderStyle = BorderStyle.None
            PicPrintQualified.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The print qualified icon is framed last, after both siblings have been cleared.
    ''' </summary>
    Private Sub PicPrintQualified_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintQualified.MouseEnter
        Try
            PicDeleteQualified.BorderStyle = BorderStyle.None
            PicAddQualified.BorderStyle = BorderStyle.None
            PicPrintQualified.BorderStyle = BorderStyle.FixedSingle
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Leaving clears all three qualified icons, not only the add icon.
    ''' </summary>
    Private Sub PicAddQualified_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddQualified.MouseLeave
        Try
            PicAddQualified.BorderStyle = BorderStyle.None
            PicDeleteQualified.BorderStyle = BorderStyle.None
            PicPrintQualified.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDeleteQualified_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteQualified.MouseLeave
        Try
            PicAddQualified.BorderStyle = BorderStyle.None
            PicDeleteQualified.BorderStyle = BorderStyle.None
            PicPrintQualified.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' This is the last of the three identical qualified leave handlers. Each one clears the full
    ''' trio.
    ''' </summary>
    Private Sub PicPrintQualified_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintQualified.MouseLeave
        Try
            PicAddQualified.BorderStyle = BorderStyle.None
            PicDeleteQualified.BorderStyle = BorderStyle.None
            PicPrintQualified.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The Cme trio repeats the same pattern: the entered icon gets FixedSingle, and the other two
    ''' get None.
    ''' </summary>
    Private Sub PicAddCme_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddCme.MouseEnter
        Try
            PicAddCme.BorderStyle = BorderStyle.FixedSingle
            PicDeleteCme.BorderStyle = BorderStyle.None
            PicPrintCme.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Entering delete frames it and clears add and print, so only one Cme icon shows a border.
    ''' </summary>
    Private Sub PicDeleteCme_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteCme.MouseEnter
        Try
            PicDeleteCme.BorderStyle = BorderStyle.FixedSingle
            PicAddCme.BorderStyle = BorderStyle.None
            PicPrintCme.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Entering print frames it after clearing delete and add.
    ''' </summary>
    Private Sub PicPrintCme_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintCme.MouseEnter
        Try
            PicDeleteCme.BorderStyle = BorderStyle.None
            PicAddCme.BorderStyle = BorderStyle.None
            PicPrintCme.BorderStyle = BorderStyle.FixedSingle
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Leave clears every icon in the Cme trio.
    ''' </summary>
    Private Sub PicAddCme_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddCme.MouseLeave
        Try
            PicAddCme.BorderStyle = BorderStyle.None
            PicDeleteCme.BorderStyle = BorderStyle.None
            PicPrintCme.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDeleteCme_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteCme.MouseLeave
        Try
            PicAddCme.BorderStyle = BorderStyle.None
            PicDeleteCme.BorderStyle = BorderStyle.None
            PicPrintCme.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' All three Cme leave handlers produce the same state, so the group returns to unframed from
    ''' any exit.
    ''' </summary>
    Private Sub PicPrintCme_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintCme.MouseLeave
        Try
            PicAddCme.BorderStyle = BorderStyle.None
            PicDeleteCme.BorderStyle = BorderStyle.None
            PicPrintCme.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The physical group has only two icons, add and delete. Entering one therefore resets a
    ''' single sibling.
    ''' </summary>
    Private Sub PicAddPhysical_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddPhysical.MouseEnter
        Try
            PicAddPhysical.BorderStyle = BorderStyle.FixedSingle
            PicDeletePhysical.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The delete physical icon is framed and the add physical icon is cleared.
    ''' </summary>
    Private Sub PicDeletePhysical_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeletePhysical.MouseEnter
        Try
            PicDeletePhysical.BorderStyle = BorderStyle.FixedSingle
            PicAddPhysical.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Both physical icons are cleared on leave, whichever one the pointer was over.
    ''' </summary>
    Private Sub PicAddPhysical_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddPhysical.MouseLeave
        Try
            PicAddPhysical.BorderStyle = BorderStyle.None
            PicDeletePhysical.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDeletePhysical_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeletePhysical.MouseLeave
        Try
            PicAddPhysical.BorderStyle = BorderStyle.None
            PicDeletePhysical.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The fit-test pair works like the physical pair. The entered icon is framed and its one
    ''' sibling is cleared.
    ''' </summary>
    Private Sub PicAddFitTest_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddFitTest.MouseEnter
        Try
            PicAddFitTest.BorderStyle = BorderStyle.FixedSingle
            PicDeleteFitTest.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Entering the delete fit-test icon clears the add fit-test frame.
    ''' </summary>
    Private Sub PicDeleteFitTest_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteFitTest.MouseEnter
        Try
            PicDeleteFitTest.BorderStyle = BorderStyle.FixedSingle
            PicAddFitTest.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Leaving either fit-test icon clears both.
    ''' </summary>
    Private Sub PicAddFitTest_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddFitTest.MouseLeave
        Try
            PicAddFitTest.BorderStyle = BorderStyle.None
            PicDeleteFitTest.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDeleteFitTest_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteFitTest.MouseLeave
        Try
            PicAddFitTest.BorderStyle = BorderStyle.None
            PicDeleteFitTest.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' The accountability-tags and ID-cards icons form a pair. Entering one frames it and removes
    ''' the other's frame.
    ''' </summary>
    Private Sub Print_Accountability_Tags_Pic_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_Accountability_Tags_Pic.MouseEnter

        Try
            Print_Accountability_Tags_Pic.BorderStyle = BorderStyle.FixedSingle
            Print_ID_Cards_Pic.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' This mirrors the tags handler: the ID-cards icon is framed and the tags icon is cleared.
    ''' </summary>
    Private Sub Print_ID_Cards_Pic_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_ID_Cards_Pic.MouseEnter

        Try
            Print_Accountability_Tags_Pic.BorderStyle = BorderStyle.None
            Print_ID_Cards_Pic.BorderStyle = BorderStyle.FixedSingle

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other groups, this leave handler clears only its own icon. The sibling needs no
    ''' reset here, because each Enter for this pair has already set the other icon to None.
    ''' </summary>
    Private Sub Print_Accountability_Tags_Pic_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_Accountability_Tags_Pic.MouseLeave

        Try
            Print_Accountability_Tags_Pic.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Only the ID-cards border is cleared. The tags icon keeps whatever state its own handlers
    ''' gave it.
    ''' </summary>
    Private Sub Print_ID_Cards_Pic_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_ID_Cards_Pic.MouseLeave

        Try
            Print_ID_Cards_Pic.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' The handler takes EventArgs rather than KeyEventArgs, which Visual Basic's relaxed delegate
    ''' conversion allows for a KeyDown handler. The key pressed is never examined, so any key
    ''' closes an open list.
    ''' </summary>
    Private Sub Street_NameComboBox_keyDown(sender As Object, e As System.EventArgs) Handles Street_NameComboBox.KeyDown
        ' Setting DroppedDown to False when the list is already closed has no visible effect, so
        ' repeated key presses are harmless.
        Street_NameComboBox.DroppedDown = False
    End Sub

    Private Sub Street_TypeComboBox_keydown(sender As Object, e As System.EventArgs) Handles Street_TypeComboBox.KeyDown
        Street_TypeComboBox.DroppedDown = False
    End Sub


    ''' <summary>
    ''' The city combo box gets the same treatment: every key press closes its drop-down list.
    ''' </summary>
    Private Sub CityComboBox_KeyDown(sender As Object, e As System.EventArgs) Handles CityComboBox.KeyDown
        CityComboBox.DroppedDown = False
    End Sub

    Private Sub StateComboBox_Keydown(sender As Object, e As System.EventArgs) Handles StateComboBox.KeyDown
        StateComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' The zip-code list is closed on key-down exactly like the address fields above it.
    ''' </summary>
    Private Sub ZipCodeComboBox_keydown(sender As Object, e As System.EventArgs) Handles ZipCodeComboBox.KeyDown
        ZipCodeComboBox.DroppedDown = False
    End Sub

    Private Sub MemberStatusComboBox_keydown(sender As Object, e As System.EventArgs) Handles MemberStatusComboBox.KeyDown
        ' The member-status list closes on any key, as the address combo boxes do.
        MemberStatusComboBox.DroppedDown = False
    End Sub

    Private Sub StationComboBox_keydown(sender As Object, e As System.EventArgs) Handles StationComboBox.KeyDown
        StationComboBox.DroppedDown = False
    End Sub

    Private Sub Rental_TypeComboBox_keydown(sender As Object, e As System.EventArgs) Handles Rental_TypeComboBox.KeyDown
        Rental_TypeComboBox.DroppedDown = False
    End Sub

    Private Sub SuffixComboBox_keydown(sender As Object, e As System.EventArgs) Handles SuffixComboBox.KeyDown
        SuffixComboBox.DroppedDown = False
    End Sub

    Private Sub RelationshipComboBox_keydown(sender As Object, e As System.EventArgs) Handles RelationshipComboBox.KeyDown
        RelationshipComboBox.DroppedDown = False
    End Sub

    Private Sub BadgeColorComboBox_keydown(sender As Object, e As System.EventArgs) Handles BadgeColorComboBox.KeyDown
        BadgeColorComboBox.DroppedDown = False
    End Sub

    Private Sub RankComboBox_keydown(sender As Object, e As System.EventArgs) Handles RankComboBox.KeyDown
        ' This handler is bound through Handles, so it runs on the rank combo box's KeyDown. It
        ' does not examine the key and only closes the list.
        RankComboBox.DroppedDown = False
    End Sub

    Private Sub HAZ_MAT_LevelComboBox_keydown(sender As Object, e As System.EventArgs) Handles HAZ_MAT_LevelComboBox.KeyDown
        ' This closes the HAZ_MAT level list on any key press, in the same way as the rank
        ' handler.
        HAZ_MAT_LevelComboBox.DroppedDown = False
    End Sub

    Private Sub RankComboBox_keydown(sender As Object, e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub HAZ_MAT_LevelComboBox_keydown(sender As Object, e As System.Windows.Forms.KeyEventArgs)

    End Sub
End Class
