' Resets and refills the order form's product section whenever the product list selection changes,
' or when a full clear is requested. The selection handler clears the three item boxes, resets
' quantities to 1, unchecks every payment and shipping option and the confirmation box, and
' restores button and panel colours. It then copies up to three checked products into the item
' boxes, in the order CheckedItems returns them, before calling showMiniScreen. CLEAR_ALL reloads
' both lists first and then applies the same field reset, ending with showFullScreen. Both paths
' leave payment and shipping unchosen, so those choices must be made again after any product
' change.
Partial Public Class FrmOrder1002

    ''' <summary>
    ''' Runs on every selection change, so any earlier payment, shipping or confirmation choice is
    ''' always discarded before the checked count is examined.
    ''' </summary>
    Private Sub ListItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListItems.SelectedIndexChanged
        Dim PRODUCT As Object
        Dim iCount As Integer
        iCount = 1
        Me.TextBoxItem1.Clear()
        Me.TextBoxItem2.Clear()
        Me.TextBoxItem3.Clear()
        Me.TxtQty1.Text = "1"
        Me.TxtQty2.Text = "1"
        Me.TxtQty3.Text = "1"
        Me.OptPaypal.Checked = False
        Me.OptWU.Checked = False
        Me.OptBank.Checked = False
        Me.OptCash.Checked = False
        Me.OptFedex.Checked = False
        Me.OptEms.Checked = False
        Me.OptDpex.Checked = False
        Me.OptAramex.Checked = False
        Me.OptDhl.Checked = False
        Me.OptTnt.Checked = False
        Me.CheckConfirm.Checked = False
        Me.ButtonClear.Enabled = True
        ' Form-level state shared with the rest of the form; it is set to 3 on every selection
        ' change, whatever the checked count turns out to be.
        REQUET_STEP = 3
        Me.ButtonAllProducts.BackColor = Color.Transparent
        Me.ButtonAuto.BackColor = Color.Transparent
        Me.ButtonMoto.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonChecking.BackColor = Color.Transparent
        Me.ButtonDocuments.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent

        Me.ListFunction.BackColor = Color.White
        Me.ListItems.BackColor = Color.White

        Me.GroupPayment.BackColor = Color.LightBlue
        Me.GroupShip.BackColor = Color.Transparent

        Me.TxtQty1.BackColor = Color.LightBlue
        Me.TxtQty2.BackColor = Color.LightBlue
        Me.TxtQty3.BackColor = Color.LightBlue

        Me.txtnotes.BackColor = Color.White
        Me.CheckConfirm.BackColor = Color.Transparent

        ButtonPaypal.BackColor = Color.Transparent
        ButtonWU.BackColor = Color.Transparent
        ButtonEmail.BackColor = Color.Transparent
        ButtonClear.BackColor = Color.Transparent

        ' Shipping, notes and confirmation stay disabled after a product change, even when valid
        ' products are picked.
        GroupShip.Enabled = False
        txtnotes.Enabled = False
        lblnotes.Enabled = False
        CheckConfirm.Enabled = False
        CheckConfirm.Checked = False
        ' With four or more products checked, only a warning appears and the item boxes stay
        ' empty. The message language follows opt_english or opt_vietnam, and no message appears
        ' if neither is checked.
        If ListItems.CheckedIndices.Count > 3 Then
            If opt_english.Checked = True Then
                MsgBox("You only choose 3 products")
            ElseIf opt_vietnam.Checked = True Then
                MsgBox("Bạn chỉ được chọn 3 sản phẩm")
            End If
        ElseIf ListItems.CheckedIndices.Count = 0 Then
            showFullScreen()
        ElseIf ListItems.CheckedIndices.Count = 1 Then
            For Each PRODUCT In Me.ListItems.CheckedItems
                Me.TextBoxItem1.Text = CStr(PRODUCT)
            Next
            showMiniScreen()
        ElseIf ListItems.CheckedIndices.Count = 2 Then
            ' iCount maps the position in CheckedItems to a box. For example, with list entries 4
            ' and 1 checked, CheckedItems yields entry 1 first, so entry 1 goes to TextBoxItem1
            ' and entry 4 to TextBoxItem2.
            iCount = 1
            For Each PRODUCT In Me.ListItems.CheckedItems
                If iCount = 1 Then
                    Me.TextBoxItem1.Text = CStr(PRODUCT)
                ElseIf iCount = 2 Then
                    Me.TextBoxItem2.Text = CStr(PRODUCT)
                End If
                iCount = iCount + 1
            Next
            showMiniScreen()
        ElseIf ListItems.CheckedIndices.Count = 3 Then
            iCount = 1
            For Each PRODUCT In Me.ListItems.CheckedItems
                If iCount = 1 Then
                    Me.TextBoxItem1.Text = CStr(PRODUCT)
                ElseIf iCount = 2 Then
                    Me.TextBoxItem2.Text = CStr(PRODUCT)
                ElseIf iCount = 3 Then
                    Me.TextBoxItem3.Text = CStr(PRODUCT)
                End If
                iCount = iCount + 1
            Next
            showMiniScreen()
        End If
    End Sub
    ''' <summary>
    ''' Delegates entirely to CLEAR_ALL.
    ''' </summary>
    Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CLEAR_ALL()
    End Sub
    ''' <summary>
    ''' Reloads both lists before resetting fields, which also drops every checked product. Unlike
    ''' the selection handler, it leaves REQUET_STEP, colours and enabled states unchanged.
    ''' </summary>
    Private Sub CLEAR_ALL()
        LOAD_ALL_ITEMS()
        LOAD_ALL_FUNTION()
        Me.TextBoxItem1.Clear()
        Me.TextBoxItem2.Clear()
        Me.TextBoxItem3.Clear()
        Me.TxtQty1.Text = "1"
        Me.TxtQty2.Text = "1"
        Me.TxtQty3.Text = "1"
        Me.OptPaypal.Checked = False
        Me.OptWU.Checked = False
        Me.OptBank.Checked = False
        Me.OptCash.Checked = False
        Me.OptFedex.Checked = False
        Me.OptEms.Checked = False
        Me.OptDpex.Checked = False
        Me.OptAramex.Checked = False
        Me.OptDhl.Checked = False
        Me.OptTnt.Checked = False
        Me.CheckConfirm.Checked = False
        showFullScreen()
    End Sub
End Class
