Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.EventArgs
Imports System.Threading.Thread
Imports System.Management

Partial Public Class FrmOrder1002

    ''' <summary>
    ''' Returns the fee as text: a figure already multiplied for the chosen carrier, or the literal
    ''' "Request". Callers must check for "Request" before treating the result as a number.
    ''' </summary>
    Public Function TOTAL_SHIPPINGFEE() As String
        ' The fee is held as text so that one variable can carry either a figure or "Request". It
        ' starts at "0" so an unmatched zone still has a value.
        Dim SHIPPINGFEE As String = "0"
        ' The zone is read from the last two characters of the country text after trimming. The
        ' zone letter must be the final character, preceded by a space or standing alone. A text
        ' ending in two non-blank characters yields a two-character code that matches no zone.
        Dim AREA_CODE As String = Trim(Microsoft.VisualBasic.Right(CombCountries.Text, 2))
        ' Val reads only the leading number and skips spaces, so "1 500" gives 1500. It stops at
        ' the first other character, so "1,500" gives 1 and text with no leading digits gives 0.
        Dim WEIGHT As Single = Val(TxtWeigh.Text)

        ' Every zone from A to H uses the same 40 bands of 500 g up to 20000 g. A band added or
        ' changed in one zone is not reflected in the others.
        Select Case AREA_CODE
            ' Zone A has the lowest first-band rate of the eight zones: 18.48, against 22.44 to
            ' 47.52 elsewhere. The zone letters do not rank the zones by cost. At 500 g, zone D
            ' (26.4) is below zone C (27.72), and zone F (31.68) is below zone E (37.36).
            Case "A"
                ' The rates are listed, not computed from a formula, and the step between bands
                ' changes partway. Here each band adds 3.96 up to 3000 g (18.48 to 38.28), then
                ' about 5.02 per band after that.
                Select Case WEIGHT
                    ' Each band is an inclusive whole-gram range with no overlap. A weight that
                    ' fits none of them falls to Case Else and becomes "Request". That includes 0,
                    ' a negative value, anything under 1 g, or a fraction between bands such as
                    ' 500.5.
                    Case 1 To 500
                        ' Each rate is a number stored into the String variable and read back with
                        ' Val before the multiplier is applied.
                        SHIPPINGFEE = 18.48
                    ' Band n covers 500 × (n − 1) + 1 to 500 × n grams. For example, 1234 g is
                    ' band 3 (1001 To 1500) and costs 26.4 in this zone. Exactly 1000 g still
                    ' falls in this band and costs 22.44, because both ends of each range are
                    ' included.
                    Case 501 To 1000
                        SHIPPINGFEE = 22.44
                    Case 1001 To 1500
                        SHIPPINGFEE = 26.4
                    Case 1501 To 2000
                        SHIPPINGFEE = 30.36
                    Case 2001 To 2500
                        SHIPPINGFEE = 34.32
                    Case 2501 To 3000
                        SHIPPINGFEE = 38.28
                    ' This is the first band after zone A's step change. Continuing the earlier
                    ' 3.96 step would give 42.24 here, but the table holds 43.3, which is 5.02
                    ' above 38.28. A rate added by extending a pattern has to follow the step of
                    ' its own stretch.
                    Case 3001 To 3500
                        SHIPPINGFEE = 43.3
                    Case 3501 To 4000
                        SHIPPINGFEE = 48.31
                    Case 4001 To 4500
                        SHIPPINGFEE = 53.33
                    Case 4501 To 5000
                        SHIPPINGFEE = 58.34
                    Case 5001 To 5500
                        SHIPPINGFEE = 63.36
                    Case 5501 To 6000
                        SHIPPINGFEE = 68.38
                    Case 6001 To 6500
                        SHIPPINGFEE = 73.39
                    Case 6501 To 7000
                        SHIPPINGFEE = 78.41
                    Case 7001 To 7500
                        SHIPPINGFEE = 83.42
                    Case 7501 To 8000
                        SHIPPINGFEE = 88.44
                    Case 8001 To 8500
                        SHIPPINGFEE = 93.46
                    Case 8501 To 9000
                        SHIPPINGFEE = 98.47
                    Case 9001 To 9500
                        SHIPPINGFEE = 103.49
                    Case 9501 To 10000
                        SHIPPINGFEE = 108.5
                    ' Zone A keeps the same steps of 5.01 or 5.02 from 3000 g to its last band, so
                    ' 108.5 plus 5.02 gives 113.52 here. Zones B to H all change step again at
                    ' 10000 g; zone A does not.
                    Case 10001 To 10500
                        SHIPPINGFEE = 113.52
                    Case 10501 To 11000
                        SHIPPINGFEE = 118.54
                    Case 11001 To 11500
                        SHIPPINGFEE = 123.55
                    Case 11501 To 12000
                        SHIPPINGFEE = 128.57
                    Case 12001 To 12500
                        SHIPPINGFEE = 133.58
                    Case 12501 To 13000
                        SHIPPINGFEE = 138.6
                    Case 13001 To 13500
                        SHIPPINGFEE = 143.62
                    Case 13501 To 14000
                        SHIPPINGFEE = 148.63
                    Case 14001 To 14500
                        SHIPPINGFEE = 153.65
                    Case 14501 To 15000
                        SHIPPINGFEE = 158.66
                    Case 15001 To 15500
                        SHIPPINGFEE = 163.68
                    Case 15501 To 16000
                        SHIPPINGFEE = 168.7
                    Case 16001 To 16500
                        SHIPPINGFEE = 173.71
                    Case 16501 To 17000
                        SHIPPINGFEE = 178.73
                    Case 17001 To 17500
                        SHIPPINGFEE = 183.74
                    Case 17501 To 18000
                        SHIPPINGFEE = 188.76
                    Case 18001 To 18500
                        SHIPPINGFEE = 193.78
                    Case 18501 To 19000
                        SHIPPINGFEE = 198.79
                    Case 19001 To 19500
                        SHIPPINGFEE = 203.81
                    ' Because the range is inclusive, exactly 20000 g is the heaviest weight that
                    ' gets a figure in every zone. 20000 gives 208.82 here, while 20000.5 or 20001
                    ' falls to Case Else.
                    Case 19501 To 20000
                        SHIPPINGFEE = 208.82
                    ' Anything above 20000 g lands here, as do the gaps between and below the
                    ' bands.
                    Case Else
                        ' Storing the word here, instead of keeping the starting "0", lets the
                        ' test after the outer Select tell an out-of-range weight apart from an
                        ' unknown zone. The two cases reach the caller differently: "Request" for
                        ' the weight, a blank string for the zone.
                        SHIPPINGFEE = "Request"
                End Select

            ' Zone B starts above zone A, and the gap widens with weight. At 500 g it is 22.44
            ' against 18.48 (3.96 apart); at 20000 g it is 297 against 208.82 (88.18 apart). B's
            ' first band, 22.44, is the same figure as A's second band.
            Case "B"
                ' In this zone each band adds 6.60 up to 3000 g, then 7.26 up to 10000 g, then
                ' about 7.00 per band. A change to any one rate has to be made band by band.
                Select Case WEIGHT
                    ' With OptAramex, zone B's 500 g rate becomes 22.44 × 1.12 = 25.1328, returned
                    ' as "25.13".
                    Case 1 To 500
                        SHIPPINGFEE = 22.44
                    Case 501 To 1000
                        SHIPPINGFEE = 29.04
                    Case 1001 To 1500
                        SHIPPINGFEE = 35.64
                    Case 1501 To 2000
                        SHIPPINGFEE = 42.24
                    Case 2001 To 2500
                        SHIPPINGFEE = 48.84
                    Case 2501 To 3000
                        SHIPPINGFEE = 55.44
                    ' This is the first band after zone B's first change point. 55.44 plus 7.26
                    ' gives 62.7, where the earlier 6.60 step would have given 62.04.
                    Case 3001 To 3500
                        SHIPPINGFEE = 62.7
                    Case 3501 To 4000
                        SHIPPINGFEE = 69.96
                    Case 4001 To 4500
                        SHIPPINGFEE = 77.22
                    Case 4501 To 5000
                        SHIPPINGFEE = 84.48
                    Case 5001 To 5500
                        SHIPPINGFEE = 91.74
                    Case 5501 To 6000
                        SHIPPINGFEE = 99
                    Case 6001 To 6500
                        SHIPPINGFEE = 106.26
                    Case 6501 To 7000
                        SHIPPINGFEE = 113.52
                    Case 7001 To 7500
                        SHIPPINGFEE = 120.78
                    Case 7501 To 8000
                        SHIPPINGFEE = 128.04
                    Case 8001 To 8500
                        SHIPPINGFEE = 135.3
                    Case 8501 To 9000
                        SHIPPINGFEE = 142.56
                    Case 9001 To 9500
                        SHIPPINGFEE = 149.82
                    Case 9501 To 10000
                        SHIPPINGFEE = 157.08
                    ' This is zone B's second change point. 157.08 plus 7.00 gives 164.08, smaller
                    ' than the 7.26 used just before, so each band adds less for heavier parcels
                    ' from here.
                    Case 10001 To 10500
                        SHIPPINGFEE = 164.08
                    Case 10501 To 11000
                        SHIPPINGFEE = 171.07
                    Case 11001 To 11500
                        SHIPPINGFEE = 178.07
                    Case 11501 To 12000
                        SHIPPINGFEE = 185.06
                    Case 12001 To 12500
                        SHIPPINGFEE = 192.06
                    Case 12501 To 13000
                        SHIPPINGFEE = 199.06
                    Case 13001 To 13500
                        SHIPPINGFEE = 206.05
                    Case 13501 To 14000
                        SHIPPINGFEE = 213.05
                    Case 14001 To 14500
                        SHIPPINGFEE = 220.04
                    Case 14501 To 15000
                        SHIPPINGFEE = 227.04
                    Case 15001 To 15500
                        SHIPPINGFEE = 234.04
                    Case 15501 To 16000
                        SHIPPINGFEE = 241.03
                    Case 16001 To 16500
                        SHIPPINGFEE = 248.03
                    Case 16501 To 17000
                        SHIPPINGFEE = 255.02
                    Case 17001 To 17500
                        SHIPPINGFEE = 262.02
                    Case 17501 To 18000
                        SHIPPINGFEE = 269.02
                    Case 18001 To 18500
                        SHIPPINGFEE = 276.01
                    Case 18501 To 19000
                        SHIPPINGFEE = 283.01
                    Case 19001 To 19500
                        SHIPPINGFEE = 290
                    ' Zone B's top rate, 297, is stored as a whole number and read back by Val as
                    ' 297. With OptDhl it becomes 297 × 3.36 = 997.92, returned as "997.92".
                    Case 19501 To 20000
                        SHIPPINGFEE = 297
                    ' Every zone closes with the same Case Else, so an out-of-range weight yields
                    ' "Request" whatever the zone. A zone block without its own Case Else would
                    ' leave the starting "0" for such a weight instead.
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' Zone C has the most change points of the eight. Each band adds 6.60 up to 2000 g,
            ' 8.58 up to 5000 g, 8.18 or 8.19 up to 10000 g, 7.92 up to 15000 g, and 7.65 or 7.66
            ' up to 20000 g. It is the only zone whose step changes at 2000 g, and its step grows
            ' there before shrinking at each later point.
            Case "C"
                Select Case WEIGHT
                    ' With no carrier option checked, zone C's 500 g rate gives 27.72 × 3.72 =
                    ' 103.1184, returned as "103.12". With OptDpex it gives 31.0464, returned as
                    ' "31.05".
                    Case 1 To 500
                        SHIPPINGFEE = 27.72
                    Case 501 To 1000
                        SHIPPINGFEE = 34.32
                    Case 1001 To 1500
                        SHIPPINGFEE = 40.92
                    Case 1501 To 2000
                        SHIPPINGFEE = 47.52
                    ' 47.52 plus 8.58 gives 56.1, the first band of the larger step. The rates for
                    ' 2000 g and 2001 g therefore differ by 8.58, not 6.60.
                    Case 2001 To 2500
                        SHIPPINGFEE = 56.1
                    Case 2501 To 3000
                        SHIPPINGFEE = 64.68
                    Case 3001 To 3500
                        SHIPPINGFEE = 73.26
                    Case 3501 To 4000
                        SHIPPINGFEE = 81.84
                    Case 4001 To 4500
                        SHIPPINGFEE = 90.42
                    Case 4501 To 5000
                        SHIPPINGFEE = 99
                    ' Here the step falls from 8.58 to 8.18 or 8.19: 99 plus 8.18 gives 107.18,
                    ' and the next band, 115.37, adds 8.19.
                    Case 5001 To 5500
                        SHIPPINGFEE = 107.18
                    Case 5501 To 6000
                        SHIPPINGFEE = 115.37
                    Case 6001 To 6500
                        SHIPPINGFEE = 123.55
                    Case 6501 To 7000
                        SHIPPINGFEE = 131.74
                    Case 7001 To 7500
                        SHIPPINGFEE = 139.92
                    Case 7501 To 8000
                        SHIPPINGFEE = 148.1
                    Case 8001 To 8500
                        SHIPPINGFEE = 156.29
                    Case 8501 To 9000
                        SHIPPINGFEE = 164.47
                    Case 9001 To 9500
                        SHIPPINGFEE = 172.66
                    Case 9501 To 10000
                        SHIPPINGFEE = 180.84
                    ' 180.84 plus 7.92 gives 188.76. From here to 15000 g each band adds exactly
                    ' 7.92, so 15000 g reaches 180.84 + 10 × 7.92 = 260.04.
                    Case 10001 To 10500
                        SHIPPINGFEE = 188.76
                    Case 10501 To 11000
                        SHIPPINGFEE = 196.68
                    Case 11001 To 11500
                        SHIPPINGFEE = 204.6
                    Case 11501 To 12000
                        SHIPPINGFEE = 212.52
                    Case 12001 To 12500
                        SHIPPINGFEE = 220.44
                    Case 12501 To 13000
                        SHIPPINGFEE = 228.36
                    Case 13001 To 13500
                        SHIPPINGFEE = 236.28
                    Case 13501 To 14000
                        SHIPPINGFEE = 244.2
                    Case 14001 To 14500
                        SHIPPINGFEE = 252.12
                    Case 14501 To 15000
                        SHIPPINGFEE = 260.04
                    ' This is zone C's last change point. 260.04 plus 7.66 gives 267.7, and each
                    ' later band adds 7.65 or 7.66, reaching 336.6 at 20000 g.
                    Case 15001 To 15500
                        SHIPPINGFEE = 267.7
                    Case 15501 To 16000
                        SHIPPINGFEE = 275.35
                    Case 16001 To 16500
                        SHIPPINGFEE = 283.01
                    Case 16501 To 17000
                        SHIPPINGFEE = 290.66
                    Case 17001 To 17500
                        SHIPPINGFEE = 298.32
                    Case 17501 To 18000
                        SHIPPINGFEE = 305.98
                    Case 18001 To 18500
                        SHIPPINGFEE = 313.63
                    Case 18501 To 19000
                        SHIPPINGFEE = 321.29
                    Case 19001 To 19500
                        SHIPPINGFEE = 328.94
                    Case 19501 To 20000
                        SHIPPINGFEE = 336.6
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' After 3000 g, zone D has the smallest per-band step of the eight zones. Band by
            ' band, zone A is cheaper up to 13000 g (138.6 against 139). Zone D is cheaper from
            ' 13001 g on (143.35 against 143.62), and it ends at 199.98, the lowest top rate in
            ' the table.
            Case "D"
                ' In this zone each band adds 4.62 up to 5000 g, then about 4.49 up to 10000 g,
                ' then about 4.36 per band.
                Select Case WEIGHT
                    Case 1 To 500
                        SHIPPINGFEE = 26.4
                    Case 501 To 1000
                        SHIPPINGFEE = 31.02
                    Case 1001 To 1500
                        SHIPPINGFEE = 35.64
                    Case 1501 To 2000
                        SHIPPINGFEE = 40.26
                    Case 2001 To 2500
                        SHIPPINGFEE = 44.88
                    Case 2501 To 3000
                        SHIPPINGFEE = 49.5
                    Case 3001 To 3500
                        SHIPPINGFEE = 54.12
                    Case 3501 To 4000
                        SHIPPINGFEE = 58.74
                    Case 4001 To 4500
                        SHIPPINGFEE = 63.36
                    Case 4501 To 5000
                        SHIPPINGFEE = 67.98
                    ' 67.98 plus 4.49 gives 72.47 here, where the earlier 4.62 step would have
                    ' given 72.6.
                    Case 5001 To 5500
                        SHIPPINGFEE = 72.47
                    Case 5501 To 6000
                        SHIPPINGFEE = 76.96
                    Case 6001 To 6500
                        SHIPPINGFEE = 81.44
                    Case 6501 To 7000
                        SHIPPINGFEE = 85.93
                    Case 7001 To 7500
                        SHIPPINGFEE = 90.42
                    Case 7501 To 8000
                        SHIPPINGFEE = 94.91
                    Case 8001 To 8500
                        SHIPPINGFEE = 99.4
                    Case 8501 To 9000
                        SHIPPINGFEE = 103.88
                    Case 9001 To 9500
                        SHIPPINGFEE = 108.37
                    Case 9501 To 10000
                        SHIPPINGFEE = 112.86
                    ' 112.86 plus 4.36 gives 117.22. The later bands add 4.35 or 4.36 each,
                    ' reaching 199.98 at 20000 g.
                    Case 10001 To 10500
                        SHIPPINGFEE = 117.22
                    Case 10501 To 11000
                        SHIPPINGFEE = 121.57
                    Case 11001 To 11500
                        SHIPPINGFEE = 125.93
                    Case 11501 To 12000
                        SHIPPINGFEE = 130.28
                    Case 12001 To 12500
                        SHIPPINGFEE = 134.64
                    Case 12501 To 13000
                        SHIPPINGFEE = 139
                    Case 13001 To 13500
                        SHIPPINGFEE = 143.35
                    Case 13501 To 14000
                        SHIPPINGFEE = 147.71
                    Case 14001 To 14500
                        SHIPPINGFEE = 152.06
                    Case 14501 To 15000
                        SHIPPINGFEE = 156.42
                    Case 15001 To 15500
                        SHIPPINGFEE = 160.78
                    Case 15501 To 16000
                        SHIPPINGFEE = 165.13
                    Case 16001 To 16500
                        SHIPPINGFEE = 169.49
                    Case 16501 To 17000
                        SHIPPINGFEE = 173.84
                    Case 17001 To 17500
                        SHIPPINGFEE = 178.2
                    Case 17501 To 18000
                        SHIPPINGFEE = 182.56
                    Case 18001 To 18500
                        SHIPPINGFEE = 186.91
                    Case 18501 To 19000
                        SHIPPINGFEE = 191.27
                    Case 19001 To 19500
                        SHIPPINGFEE = 195.62
                    Case 19501 To 20000
                        SHIPPINGFEE = 199.98
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' In zone E each band adds 9.24 up to 3000 g, exactly 9.90 up to 10000 g, then 9.63 or
            ' 9.64. Its step up to 3000 g equals zone F's, so E stays 5.68 above F through 3000 g
            ' (83.56 against 77.88). After that E's steps are larger, and the gap grows to 7.53 at
            ' 10000 g and 11.49 at 20000 g.
            Case "E"
                Select Case WEIGHT
                    Case 1 To 500
                        SHIPPINGFEE = 37.36
                    Case 501 To 1000
                        SHIPPINGFEE = 46.6
                    Case 1001 To 1500
                        SHIPPINGFEE = 55.84
                    Case 1501 To 2000
                        SHIPPINGFEE = 65.08
                    Case 2001 To 2500
                        SHIPPINGFEE = 74.32
                    Case 2501 To 3000
                        SHIPPINGFEE = 83.56
                    ' 83.56 plus 9.90 gives 93.46. Because this stretch uses a constant step,
                    ' 10000 g reaches 83.56 + 14 × 9.90 = 222.16.
                    Case 3001 To 3500
                        SHIPPINGFEE = 93.46
                    Case 3501 To 4000
                        SHIPPINGFEE = 103.36
                    Case 4001 To 4500
                        SHIPPINGFEE = 113.26
                    Case 4501 To 5000
                        SHIPPINGFEE = 123.16
                    Case 5001 To 5500
                        SHIPPINGFEE = 133.06
                    Case 5501 To 6000
                        SHIPPINGFEE = 142.96
                    Case 6001 To 6500
                        SHIPPINGFEE = 152.86
                    Case 6501 To 7000
                        SHIPPINGFEE = 162.76
                    Case 7001 To 7500
                        SHIPPINGFEE = 172.66
                    Case 7501 To 8000
                        SHIPPINGFEE = 182.56
                    Case 8001 To 8500
                        SHIPPINGFEE = 192.46
                    Case 8501 To 9000
                        SHIPPINGFEE = 202.36
                    Case 9001 To 9500
                        SHIPPINGFEE = 212.26
                    Case 9501 To 10000
                        SHIPPINGFEE = 222.16
                    ' 222.16 plus 9.63 gives 231.79, the first band after zone E's second change
                    ' point. From here to 20000 g the table rises by 192.72 over 20 bands.
                    Case 10001 To 10500
                        SHIPPINGFEE = 231.79
                    Case 10501 To 11000
                        SHIPPINGFEE = 241.43
                    Case 11001 To 11500
                        SHIPPINGFEE = 251.06
                    Case 11501 To 12000
                        SHIPPINGFEE = 260.7
                    Case 12001 To 12500
                        SHIPPINGFEE = 270.34
                    Case 12501 To 13000
                        SHIPPINGFEE = 279.97
                    Case 13001 To 13500
                        SHIPPINGFEE = 289.61
                    Case 13501 To 14000
                        SHIPPINGFEE = 299.24
                    Case 14001 To 14500
                        SHIPPINGFEE = 308.88
                    Case 14501 To 15000
                        SHIPPINGFEE = 318.52
                    Case 15001 To 15500
                        SHIPPINGFEE = 328.15
                    Case 15501 To 16000
                        SHIPPINGFEE = 337.79
                    Case 16001 To 16500
                        SHIPPINGFEE = 347.42
                    Case 16501 To 17000
                        SHIPPINGFEE = 357.06
                    Case 17001 To 17500
                        SHIPPINGFEE = 366.7
                    Case 17501 To 18000
                        SHIPPINGFEE = 376.33
                    Case 18001 To 18500
                        SHIPPINGFEE = 385.97
                    Case 18501 To 19000
                        SHIPPINGFEE = 395.6
                    Case 19001 To 19500
                        SHIPPINGFEE = 405.24
                    Case 19501 To 20000
                        SHIPPINGFEE = 414.88
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' In zone F each band adds 9.24 up to 3000 g, 9.76 or 9.77 up to 10000 g, 9.50 or 9.51
            ' up to 15000 g, and 9.37 or 9.38 up to 20000 g. Apart from zone C, it is the only
            ' zone whose step changes at 15000 g.
            Case "F"
                Select Case WEIGHT
                    Case 1 To 500
                        SHIPPINGFEE = 31.68
                    Case 501 To 1000
                        SHIPPINGFEE = 40.92
                    Case 1001 To 1500
                        SHIPPINGFEE = 50.16
                    Case 1501 To 2000
                        SHIPPINGFEE = 59.4
                    Case 2001 To 2500
                        SHIPPINGFEE = 68.64
                    Case 2501 To 3000
                        SHIPPINGFEE = 77.88
                    Case 3001 To 3500
                        SHIPPINGFEE = 87.65
                    Case 3501 To 4000
                        SHIPPINGFEE = 97.42
                    Case 4001 To 4500
                        SHIPPINGFEE = 107.18
                    Case 4501 To 5000
                        SHIPPINGFEE = 116.95
                    Case 5001 To 5500
                        SHIPPINGFEE = 126.72
                    Case 5501 To 6000
                        SHIPPINGFEE = 136.49
                    Case 6001 To 6500
                        SHIPPINGFEE = 146.26
                    Case 6501 To 7000
                        SHIPPINGFEE = 156.02
                    Case 7001 To 7500
                        SHIPPINGFEE = 165.79
                    Case 7501 To 8000
                        SHIPPINGFEE = 175.56
                    Case 8001 To 8500
                        SHIPPINGFEE = 185.33
                    Case 8501 To 9000
                        SHIPPINGFEE = 195.1
                    Case 9001 To 9500
                        SHIPPINGFEE = 204.86
                    Case 9501 To 10000
                        SHIPPINGFEE = 214.63
                    ' 214.63 plus 9.51 gives 224.14, where zone F's step drops for the first time.
                    ' Before this point it had risen from 9.24 to about 9.77.
                    Case 10001 To 10500
                        SHIPPINGFEE = 224.14
                    Case 10501 To 11000
                        SHIPPINGFEE = 233.64
                    Case 11001 To 11500
                        SHIPPINGFEE = 243.14
                    Case 11501 To 12000
                        SHIPPINGFEE = 252.65
                    Case 12001 To 12500
                        SHIPPINGFEE = 262.15
                    Case 12501 To 13000
                        SHIPPINGFEE = 271.66
                    Case 13001 To 13500
                        SHIPPINGFEE = 281.16
                    Case 13501 To 14000
                        SHIPPINGFEE = 290.66
                    Case 14001 To 14500
                        SHIPPINGFEE = 300.17
                    Case 14501 To 15000
                        SHIPPINGFEE = 309.67
                    ' 309.67 plus 9.37 gives 319.04. A rate added between 15000 and 20000 g in
                    ' this zone follows the 9.37 step, not the 9.50 used just below.
                    Case 15001 To 15500
                        SHIPPINGFEE = 319.04
                    Case 15501 To 16000
                        SHIPPINGFEE = 328.42
                    Case 16001 To 16500
                        SHIPPINGFEE = 337.79
                    Case 16501 To 17000
                        SHIPPINGFEE = 347.16
                    Case 17001 To 17500
                        SHIPPINGFEE = 356.53
                    Case 17501 To 18000
                        SHIPPINGFEE = 365.9
                    Case 18001 To 18500
                        SHIPPINGFEE = 375.28
                    Case 18501 To 19000
                        SHIPPINGFEE = 384.65
                    Case 19001 To 19500
                        SHIPPINGFEE = 394.02
                    Case 19501 To 20000
                        SHIPPINGFEE = 403.39
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' In zone G each band adds 9.50 or 9.51 up to 3000 g, 10.03 or 10.04 up to 10000 g,
            ' then 9.76 or 9.77. Among zones A to G it has both the highest 500 g rate (40.13) and
            ' the highest 20000 g rate (423.46), while zone H stays above it at both ends.
            Case "G"
                Select Case WEIGHT
                    Case 1 To 500
                        SHIPPINGFEE = 40.13
                    Case 501 To 1000
                        SHIPPINGFEE = 49.63
                    Case 1001 To 1500
                        SHIPPINGFEE = 59.14
                    Case 1501 To 2000
                        SHIPPINGFEE = 68.64
                    Case 2001 To 2500
                        SHIPPINGFEE = 78.14
                    Case 2501 To 3000
                        SHIPPINGFEE = 87.65
                    ' 87.65 plus 10.03 gives 97.68. This zone's step gets larger after 3000 g and
                    ' smaller again after 10000 g.
                    Case 3001 To 3500
                        SHIPPINGFEE = 97.68
                    Case 3501 To 4000
                        SHIPPINGFEE = 107.71
                    Case 4001 To 4500
                        SHIPPINGFEE = 117.74
                    Case 4501 To 5000
                        SHIPPINGFEE = 127.78
                    Case 5001 To 5500
                        SHIPPINGFEE = 137.81
                    Case 5501 To 6000
                        SHIPPINGFEE = 147.84
                    Case 6001 To 6500
                        SHIPPINGFEE = 157.87
                    Case 6501 To 7000
                        SHIPPINGFEE = 167.9
                    Case 7001 To 7500
                        SHIPPINGFEE = 177.94
                    Case 7501 To 8000
                        SHIPPINGFEE = 187.97
                    Case 8001 To 8500
                        SHIPPINGFEE = 198
                    Case 8501 To 9000
                        SHIPPINGFEE = 208.03
                    Case 9001 To 9500
                        SHIPPINGFEE = 218.06
                    Case 9501 To 10000
                        SHIPPINGFEE = 228.1
                    ' 228.1 plus 9.76 gives 237.86, the start of zone G's last stretch.
                    Case 10001 To 10500
                        SHIPPINGFEE = 237.86
                    Case 10501 To 11000
                        SHIPPINGFEE = 247.63
                    Case 11001 To 11500
                        SHIPPINGFEE = 257.4
                    Case 11501 To 12000
                        SHIPPINGFEE = 267.17
                    Case 12001 To 12500
                        SHIPPINGFEE = 276.94
                    Case 12501 To 13000
                        SHIPPINGFEE = 286.7
                    Case 13001 To 13500
                        SHIPPINGFEE = 296.47
                    Case 13501 To 14000
                        SHIPPINGFEE = 306.24
                    Case 14001 To 14500
                        SHIPPINGFEE = 316.01
                    Case 14501 To 15000
                        SHIPPINGFEE = 325.78
                    Case 15001 To 15500
                        SHIPPINGFEE = 335.54
                    Case 15501 To 16000
                        SHIPPINGFEE = 345.31
                    Case 16001 To 16500
                        SHIPPINGFEE = 355.08
                    Case 16501 To 17000
                        SHIPPINGFEE = 364.85
                    Case 17001 To 17500
                        SHIPPINGFEE = 374.62
                    Case 17501 To 18000
                        SHIPPINGFEE = 384.38
                    Case 18001 To 18500
                        SHIPPINGFEE = 394.15
                    Case 18501 To 19000
                        SHIPPINGFEE = 403.92
                    Case 19001 To 19500
                        SHIPPINGFEE = 413.69
                    Case 19501 To 20000
                        SHIPPINGFEE = 423.46
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' Zone H is the dearest zone at both ends of the table: 47.52 at 500 g and 699.93 at
            ' 20000 g. The top figure is 3.5 times zone D's 199.98.
            Case "H"
                ' In this zone each band adds about 16.43 up to 3000 g, then 17.16 up to 10000 g,
                ' then exactly 16.50 per band from 10001 g.
                Select Case WEIGHT
                    ' With OptDpex or OptAramex, zone H's 500 g rate becomes 47.52 × 1.12 =
                    ' 53.2224, returned as "53.22".
                    Case 1 To 500
                        SHIPPINGFEE = 47.52
                    Case 501 To 1000
                        SHIPPINGFEE = 63.95
                    Case 1001 To 1500
                        SHIPPINGFEE = 80.39
                    Case 1501 To 2000
                        SHIPPINGFEE = 96.82
                    Case 2001 To 2500
                        SHIPPINGFEE = 113.26
                    Case 2501 To 3000
                        SHIPPINGFEE = 129.69
                    ' The early steps in this zone alternate between 16.43 and 16.44 (63.95 to
                    ' 80.39 adds 16.44). Here 129.69 plus 17.16 gives 146.85, so the step rises
                    ' before it falls to 16.50 at 10001 g.
                    Case 3001 To 3500
                        SHIPPINGFEE = 146.85
                    Case 3501 To 4000
                        SHIPPINGFEE = 164.01
                    Case 4001 To 4500
                        SHIPPINGFEE = 181.17
                    Case 4501 To 5000
                        SHIPPINGFEE = 198.33
                    Case 5001 To 5500
                        SHIPPINGFEE = 215.49
                    Case 5501 To 6000
                        SHIPPINGFEE = 232.65
                    Case 6001 To 6500
                        SHIPPINGFEE = 249.81
                    Case 6501 To 7000
                        SHIPPINGFEE = 266.97
                    Case 7001 To 7500
                        SHIPPINGFEE = 284.13
                    Case 7501 To 8000
                        SHIPPINGFEE = 301.29
                    Case 8001 To 8500
                        SHIPPINGFEE = 318.45
                    Case 8501 To 9000
                        SHIPPINGFEE = 335.61
                    Case 9001 To 9500
                        SHIPPINGFEE = 352.77
                    Case 9501 To 10000
                        SHIPPINGFEE = 369.93
                    ' 369.93 plus 16.50 gives 386.43, so 20000 g reaches 369.93 + 20 × 16.50 =
                    ' 699.93.
                    Case 10001 To 10500
                        SHIPPINGFEE = 386.43
                    Case 10501 To 11000
                        SHIPPINGFEE = 402.93
                    Case 11001 To 11500
                        SHIPPINGFEE = 419.43
                    Case 11501 To 12000
                        SHIPPINGFEE = 435.93
                    Case 12001 To 12500
                        SHIPPINGFEE = 452.43
                    Case 12501 To 13000
                        SHIPPINGFEE = 468.93
                    Case 13001 To 13500
                        SHIPPINGFEE = 485.43
                    Case 13501 To 14000
                        SHIPPINGFEE = 501.93
                    Case 14001 To 14500
                        SHIPPINGFEE = 518.43
                    Case 14501 To 15000
                        SHIPPINGFEE = 534.93
                    Case 15001 To 15500
                        SHIPPINGFEE = 551.43
                    Case 15501 To 16000
                        SHIPPINGFEE = 567.93
                    Case 16001 To 16500
                        SHIPPINGFEE = 584.43
                    Case 16501 To 17000
                        SHIPPINGFEE = 600.93
                    Case 17001 To 17500
                        SHIPPINGFEE = 617.43
                    Case 17501 To 18000
                        SHIPPINGFEE = 633.93
                    Case 18001 To 18500
                        SHIPPINGFEE = 650.43
                    Case 18501 To 19000
                        SHIPPINGFEE = 666.93
                    Case 19001 To 19500
                        SHIPPINGFEE = 683.43
                    ' This is the highest rate in the table. With OptDhl, OptEms or OptFedex it
                    ' becomes 699.93 × 3.36 = 2351.7648, returned as "2351.76". The format string
                    ' has no group separator, so no comma is inserted into a four-digit fee.
                    Case 19501 To 20000
                        SHIPPINGFEE = 699.93
                    Case Else
                        SHIPPINGFEE = "Request"
                End Select

            ' An unrecognised zone, including an empty country choice, leaves "0". It is not
            ' marked "Request", so it still goes through the multiplier and formatting below.
            Case Else
                ' Zero times any multiplier stays zero, so this "0" becomes an empty string after
                ' the final Format. An unknown zone therefore reaches the caller as a blank fee
                ' rather than "0" or "Request".
                SHIPPINGFEE = "0"
        End Select

        ' This test must stay ahead of any Val call. Val("Request") is 0, so without it an
        ' unquotable parcel would come back as a zero or blank fee instead of "Request".
        If SHIPPINGFEE <> "Request" Then
            ' The branches are tested in this order, so if more than one option is checked, the
            ' first matching branch sets the multiplier. Example: zone A at 500 g with OptDpex
            ' gives 18.48 * 1.12 = 20.6976.
            If OptDpex.Checked = True Or OptAramex.Checked = True Then
                ' Val turns the stored rate text back into a number before multiplying. The
                ' product is stored as text again and read by Val once more at the Format step, so
                ' the figure passes through text twice. Example: zone D at 9600 g (band 9501 To
                ' 10000, 112.86) with OptAramex gives 112.86 × 1.12 = 126.4032, returned as
                ' "126.4".
                SHIPPINGFEE = Val(SHIPPINGFEE) * 1.12
            ElseIf OptDhl.Checked = True Or OptEms.Checked = True Or OptFedex.Checked = True Then
                ' Example: zone A at 500 g with OptDhl gives 18.48 * 3.36 = 62.0928, shown as
                ' "62.09".
                SHIPPINGFEE = Val(SHIPPINGFEE) * 3.36
            Else
                ' This rate also applies when none of the five options is checked, so an order
                ' with no carrier chosen still gets a fee. Example: zone A at 500 g gives 18.48 *
                ' 3.72 = 68.7456, shown as "68.75".
                SHIPPINGFEE = Val(SHIPPINGFEE) * 3.72
            End If
            ' "#.##" rounds to two places and drops trailing zeros. For example, 20.6976 gives
            ' "20.7" and 62.0928 gives "62.09". A result below 1 loses its leading zero (0.5 gives
            ' ".5"), and zero gives no digits at all.
            TOTAL_SHIPPINGFEE = Format(Val(SHIPPINGFEE), "#.##")
        Else
            ' "Request" is returned without any carrier multiplier or formatting.
            TOTAL_SHIPPINGFEE = SHIPPINGFEE
        End If
    End Function

End Class
