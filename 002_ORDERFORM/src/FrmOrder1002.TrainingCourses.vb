' Fills the order form's item list with the training courses and resets the form's colours when
' ButtonTraining1 is clicked. The click handler sets REQUET_STEP to 1, shows the first tab of
' TabControl2, calls CLEAR_ALL, then LOAD_TRAINING_BUTTON, then showFullScreen, and recolours the
' controls last. Because of that order, the course list is refilled after CLEAR_ALL has run.
Option Strict On
Imports System.Security.Principal
Imports System.IO.Ports
Imports System.Management

Partial Public Class FrmOrder1002

    Private Sub ButtonTraining1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTraining1.Click
        REQUET_STEP = 1
        TabControl2.SelectTab(0)
        CLEAR_ALL()
        LOAD_TRAINING_BUTTON()

        showFullScreen()

        ButtonAllProducts.BackColor = System.Drawing.Color.Transparent
        ButtonAuto.BackColor = System.Drawing.Color.Transparent
        ButtonMoto.BackColor = System.Drawing.Color.Transparent
        ButtonTraining.BackColor = System.Drawing.Color.Transparent
        ButtonChecking.BackColor = System.Drawing.Color.Transparent
        ButtonDocuments.BackColor = System.Drawing.Color.Transparent
        ButtonTraining1.BackColor = System.Drawing.Color.Transparent
        ' Of the controls recoloured here, only ListFunction, ListItems, the three quantity boxes
        ' and txtnotes get a solid colour; all the others are set Transparent.
        ListFunction.BackColor = System.Drawing.Color.LightBlue
        ListItems.BackColor = System.Drawing.Color.White
        GroupPayment.BackColor = System.Drawing.Color.Transparent
        GroupShip.BackColor = System.Drawing.Color.Transparent
        TxtQty1.BackColor = System.Drawing.Color.Bisque
        TxtQty2.BackColor = System.Drawing.Color.Bisque
        TxtQty3.BackColor = System.Drawing.Color.Bisque
        txtnotes.BackColor = System.Drawing.Color.White
        CheckConfirm.BackColor = System.Drawing.Color.Transparent
        ButtonPaypal.BackColor = System.Drawing.Color.Transparent
        ButtonWU.BackColor = System.Drawing.Color.Transparent
        ButtonEmail.BackColor = System.Drawing.Color.Transparent
        ButtonClear.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Rebuilds ListItems from empty with one line per course, code first, in the language chosen
    ''' by opt_english or opt_vietnam. The two checks are independent: if both were checked, four
    ''' lines would be added, and if neither is checked the list stays empty. ListFunction is
    ''' emptied as well.
    ''' </summary>
    Private Sub LOAD_TRAINING_BUTTON()

        With ListItems.Items

            .Clear()

            If opt_english.Checked = True Then
                .Add(" CL001 - motorcyle electronic, electric trainning course (standad course)  ")
                .Add(" CL002 - oto electronic, electric trainning course (standad course) ")
            End If

            If opt_vietnam.Checked = True Then
                .Add(" CL001 - Lớp bồi dưỡng kĩ thuật sửa chữa điện, điện tử xe máy (Lớp tiêu chuẩn) ")
                .Add(" CL002 - Lớp bồi dưỡng kĩ thuật sửa chữa điện, điện tử ô tô (Lớp tiêu chuẩn) ")
            End If

        End With

        With ListFunction.Items
            .Clear()
        End With

    End Sub

    Private Sub ButtonMoto_ContextMenuStripChanged(sender As System.Object, e As System.EventArgs) Handles ButtonMoto.ContextMenuStripChanged

    End Sub

    Private Sub GroupItem_Enter(sender As System.Object, e As System.EventArgs) Handles GroupItem.Enter

    End Sub

    Private Sub FrmOrder1002_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize

    End Sub

End Class
