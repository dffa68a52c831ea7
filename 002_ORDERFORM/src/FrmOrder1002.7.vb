Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class FrmOrder1002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the weight as a digit string, never Nothing, because every branch including Case
    ''' Else assigns ITEM_WEIGH. Callers must convert it to a number before adding weights together.
    ''' </summary>
    Public Function GET_WEIGH(ByVal ProCode As String) As String
        Dim ITEM_WEIGH As String
        ' A code matches only when it is passed whole and exact, with no trimming, so "AP0012 "
        ' falls through to Case Else. Only the first matching Case runs, so a new product needs a
        ' code that is not already listed.
        Select Case ProCode

            Case "AP0012"
                ITEM_WEIGH = "300"


            Case "CM1001"
                ITEM_WEIGH = "45000"
            Case "CM1002"
                ITEM_WEIGH = "4000"
            Case "CM1003"
                ITEM_WEIGH = "15000"
            Case "CM1004"
                ITEM_WEIGH = "1200"
            Case "CRT001"
                ITEM_WEIGH = "3500"

            Case "ET1001"
                ITEM_WEIGH = "800"
            Case "ET1002"
                ITEM_WEIGH = "700"
            Case "ET1003"
                ITEM_WEIGH = "386"
            Case "ET1004"
                ITEM_WEIGH = "600"
            ' These codes always weigh "0", whatever the e-mail option. ET1006, MT002A and ET2031
            ' are the only codes that depend on it.
            Case "ET1005"
                ITEM_WEIGH = "0"
            Case "ET1005A"
                ITEM_WEIGH = "0"
            Case "ET1005B"
                ITEM_WEIGH = "0"
            Case "ET1005C"
                ITEM_WEIGH = "0"
            Case "ET1006"
                ' The checkbox is read when this function is called. A weight fetched before the
                ' e-mail option changes keeps its old value until the lookup runs again. For
                ' example, ET1006 gives "80" when the box is unchecked and "0" when it is checked.
                If CheckViaemail.Checked = False Then
                    ITEM_WEIGH = "80"
                Else
                    ITEM_WEIGH = "0"
                End If
            Case "ET1007"
                ITEM_WEIGH = "1200"
            Case "ET1008A"
                ITEM_WEIGH = "2200"
            Case "ET1008B"
                ITEM_WEIGH = "2200"

            Case "ET1009"
                ITEM_WEIGH = "1200"
            Case "ET1010"
                ITEM_WEIGH = "1200"
            Case "ET1011"
                ITEM_WEIGH = "1200"
            Case "ET1012"
                ITEM_WEIGH = "8500"
            Case "ET1013"
                ITEM_WEIGH = "8000"
            Case "ET1014A"
                ITEM_WEIGH = "1200"
            Case "ET1014B"
                ITEM_WEIGH = "1200"
            Case "ET1015"
                ITEM_WEIGH = "2000"
            Case "ET1016"
                ITEM_WEIGH = "3500"
            Case "ET1019"
                ITEM_WEIGH = "3500"
            Case "ET1020"
                ITEM_WEIGH = "3500"
            Case "ET1020"
                ITEM_WEIGH = "3500"
            Case "ET1024"
                ITEM_WEIGH = "11000"
            Case "ET1024A"
                ITEM_WEIGH = "11000"
            Case "ET1024B"
                ITEM_WEIGH = "11000"
            Case "ET1024C"
                ITEM_WEIGH = "11000"
            Case "ET1024D"
                ITEM_WEIGH = "11000"
            Case "ET1024E"
                ITEM_WEIGH = "11000"
            Case "ET1024G"
                ITEM_WEIGH = "11000"
            Case "ET1024H"
                ITEM_WEIGH = "11000"
            Case "ET1025"
                ITEM_WEIGH = "3000"

            Case "DIA001"
                ITEM_WEIGH = "1900"
            Case "DIA002"
                ITEM_WEIGH = "3020"
            Case "DIA003"
                ITEM_WEIGH = "1900"
            Case "DIA003"
                ITEM_WEIGH = "1900"
            Case "DIA004"
                ITEM_WEIGH = "8500"
            Case "DIA005"
                ITEM_WEIGH = "2000"
            Case "DIA006"
                ITEM_WEIGH = "11000"

            Case "EC1001"
                ITEM_WEIGH = "9600"
            Case "EC1002"
                ITEM_WEIGH = "2000"
            Case "EC1003"
                ITEM_WEIGH = "1000"

            Case "EC1005"
                ITEM_WEIGH = "500"
            Case "EC1006"
                ITEM_WEIGH = "2000"

            Case "AC1001"
                ITEM_WEIGH = "450"
            Case "AC1002"
                ITEM_WEIGH = "450"


            Case "MT006H"
                ITEM_WEIGH = "2500"

            Case "MT006Y"
                ITEM_WEIGH = "2500"
            Case "MT006S"
                ITEM_WEIGH = "2500"
            Case "MT006HY"
                ITEM_WEIGH = "2500"
            Case "MT006HS"
                ITEM_WEIGH = "2500"
            Case "MT006M"
                ITEM_WEIGH = "2500"
            Case "MT006F"
                ITEM_WEIGH = "2500"
            Case "MT1001"
                ITEM_WEIGH = "750"
            Case "MT1002"
                ITEM_WEIGH = "750"
            Case "MT1003"
                ITEM_WEIGH = "1500"
            Case "MT1004"
                ITEM_WEIGH = "1500"
            Case "MT0006"
                ITEM_WEIGH = "700"
            Case "MT002A"
                ' Follows the same e-mail rule as ET1006: "80" when posted, "0" when sent by
                ' e-mail.
                If CheckViaemail.Checked = False Then
                    ITEM_WEIGH = "80"
                Else
                    ITEM_WEIGH = "0"
                End If

            Case "MS001"
                ITEM_WEIGH = "350"
            Case "MS002"
                ITEM_WEIGH = "2000"
            Case "MS003"
                ITEM_WEIGH = "550"
            Case "MS004"
                ITEM_WEIGH = "700"
            Case "MS006"
                ITEM_WEIGH = "700"

            Case "MS005"
                ITEM_WEIGH = "5500"
            Case "MS007"
                ITEM_WEIGH = "2000"
            Case "MS008"
                ITEM_WEIGH = "2000"
            Case "MS009"
                ITEM_WEIGH = "8000"
            Case "MS010"
                ITEM_WEIGH = "1500"
            Case "MT007A"
                ITEM_WEIGH = "500"
            Case "MT007B"
                ITEM_WEIGH = "1000"
            Case "MT007C"
                ITEM_WEIGH = "3000"
            Case "MT007D"
                ITEM_WEIGH = "7000"
            Case "MT007E"
                ITEM_WEIGH = "500"
            Case "MT007F"
                ITEM_WEIGH = "1000"
            Case "MT007G"
                ITEM_WEIGH = "3500"
            Case "MT007H"
                ITEM_WEIGH = "7000"
            Case "MT008A"
                ITEM_WEIGH = "1000"
            Case "MT008B"
                ITEM_WEIGH = "5000"
            Case "MT008C"
                ITEM_WEIGH = "10000"

            Case "MT008D"
                ITEM_WEIGH = "20000"


            Case "SW1001"
                ITEM_WEIGH = "500"
            Case "PW1001"
                ITEM_WEIGH = "500"

            Case "ET2030"
                ITEM_WEIGH = "2000"
            Case "ET2031"
                ' Follows the same e-mail rule as ET1006: "80" when posted, "0" when sent by
                ' e-mail.
                If CheckViaemail.Checked = False Then
                    ITEM_WEIGH = "80"
                Else
                    ITEM_WEIGH = "0"
                End If


            Case "DC001"
                ITEM_WEIGH = "100"
            Case "DC002"
                ITEM_WEIGH = "100"
            Case "DC003"
                ITEM_WEIGH = "100"
            Case "DC006"
                ITEM_WEIGH = "100"
            Case "DC007"
                ITEM_WEIGH = "100"
            Case "DC008"
                ITEM_WEIGH = "700"
            Case "DC009"
                ITEM_WEIGH = "100"
            Case "DC010"
                ITEM_WEIGH = "100"
            Case "DC011"
                ITEM_WEIGH = "700"
            Case "DC012"
                ITEM_WEIGH = "100"
            Case "DC013"
                ITEM_WEIGH = "100"

            ' An unknown code, an empty string or Nothing ends up here and adds nothing to the
            ' order's weight. A product missing from this list is therefore priced for postage as
            ' if it weighed nothing, and no error is raised.
            Case Else
                ITEM_WEIGH = "0"
        End Select

        Return ITEM_WEIGH
    End Function


End Class
