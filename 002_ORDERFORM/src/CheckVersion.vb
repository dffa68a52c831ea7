Imports System.Net
Imports System.IO

Module CheckVersion
    ''' <summary>
    ''' One WebClient is shared by every download in check_version. The calls run one after another
    ''' on it, and their results go into the public fields below for other code to read.
    ''' </summary>
    Public Client As New WebClient
    Public server_date, email_pass As String
    ''' <summary>
    ''' This default stays in place whenever the rate download or its conversion to Integer fails.
    ''' </summary>
    Public RateUSD_VND As Integer = 22500
    Private url_email_pass As String = "https://www.selvitec.com/Update_ORDERFORM/email_pass.txt"
    Public Url_ontop_link As String
    Public Ontop_link_V As String = "http://www.selvitec.com/Update_ORDERFORM/Ontop_link_V.txt"
    Public Ontop_link_E As String = "http://www.selvitec.com/Update_ORDERFORM/Ontop_link_E.txt"
    Private url_version As String = "http://www.selvitec.com/Update_ORDERFORM/sever_version.txt"
    Private url_date As String = "http://www.selvitec.com/Update_ORDERFORM/sever_date.txt"
    Private url_rate As String = "http://www.selvitec.com/Update_ORDERFORM/rate_usd1.txt"

    Public Server_MOTODATA_PC As String
    Public Server_MOTODATA_ANDROID As String
    Public Server_MOTODATA_IOS As String
    Public Server_MOTOBOX As String
    Public Server_MOTOSCAN6 As String
    Public Server_MOTOSCAN5 As String
    Public Server_PELNONO_V As String
    Public Server_FIO As String
    Public Server_FIOS As String
    Public Server_DTDCODE_V As String
    Public Server_hotline_V As String
    Public Server_hotline_E As String

    Public Version_MOTODATA_PC As String = "http://www.selvitec.com/Update_ORDERFORM/Version_MOTODATA_PC.txt"
    Public Version_MOTODATA_ANDROID As String = "http://www.selvitec.com/Update_ORDERFORM/Version_MOTODATA_ANDROID.txt"
    Public Version_MOTODATA_IOS As String = "http://www.selvitec.com/Update_ORDERFORM/Version_MOTODATA_IOS.txt"
    Public Version_MOTOBOX As String = "http://www.selvitec.com/Update_ORDERFORM/Version_MOTOBOX.txt"
    Public Version_MOTOSCAN6 As String = "http://www.selvitec.com/Update_ORDERFORM/Version_MOTOSCAN6.txt"
    Public Version_MOTOSCAN5 As String = "http://www.selvitec.com/Update_ORDERFORM/Version_MOTOSCAN5.txt"
    Public Version_PELNONO_V As String = "http://www.selvitec.com/Update_ORDERFORM/Version_PELNONO_V.txt"
    Public Version_FIO As String = "http://www.selvitec.com/Update_ORDERFORM/Version_FIO.txt"
    Public Version_FIOS As String = "http://www.selvitec.com/Update_ORDERFORM/Version_FIOS.txt"

    Public hotline_V As String = "http://www.selvitec.com/Update_ORDERFORM/hotline_V.txt"
    Public hotline_E As String = "http://www.selvitec.com/Update_ORDERFORM/hotline_E.txt"

    ''' <summary>
    ''' version.txt is looked up beside the running executable, not in the working directory.
    ''' </summary>
    Private path_version As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath) + "\version.txt"
    ''' <summary>
    ''' Returns True only when the local version number is lower than the server's. Every other
    ''' download only refreshes module fields as a side effect.
    ''' </summary>
    Public Function check_version() As Boolean
        Try
            ' A failed download leaves email_pass unchanged and the check goes on.
            email_pass = Client.DownloadString(url_email_pass)
        Catch ex As WebException
        End Try
        'VERSION FORM ĐẶT XE
        Dim client_app_version, Server_Version As Integer
        Try
            ' Any failure here leaves client_app_version at 0, its Integer default.
            client_app_version = ReadTextFile(path_version, 1) 'LAY VERSION HIEN TAI TU FILE VERSION.TXT
        Catch ex As Exception
        End Try
        Try
            ' The downloaded text is converted implicitly to Integer. Non-numeric text throws,
            ' which the general Catch absorbs, leaving Server_Version at 0.
            Server_Version = Client.DownloadString(url_version) 'LAY VERSION MOI TREN SERVER
        Catch ex As Exception
        End Try
        'VERSION DATA - CAP NHAT LUC
        Try
            ' Only WebException is caught here, so a network failure keeps the previous
            ' server_date, while other exception types propagate out of check_version.
            server_date = Client.DownloadString(url_date)
        Catch ex As WebException
        End Try
        'RATE USD - VND
        Try
            ' Catching Exception means that text which is not a whole number also falls back,
            ' leaving the previous rate.
            RateUSD_VND = Client.DownloadString(url_rate)
        Catch ex As Exception
        End Try
        'HOTLINE - THONG TIN LIEN HE
        Try
            Server_hotline_V = Client.DownloadString(hotline_V)
        Catch ex As WebException
        End Try
        Try
            Server_hotline_E = Client.DownloadString(hotline_E)
        Catch ex As WebException
        End Try
        'VERSION SAN PHAM
        Try
            ' Each product fetch is independent. A failed one leaves that field at its earlier
            ' value (Nothing on the first run), and the remaining fetches still run.
            Server_MOTODATA_PC = Client.DownloadString(Version_MOTODATA_PC)
        Catch ex As WebException
        End Try
        Try
            Server_MOTODATA_ANDROID = Client.DownloadString(Version_MOTODATA_ANDROID)
        Catch ex As WebException
        End Try
        Try
            Server_MOTODATA_IOS = Client.DownloadString(Version_MOTODATA_IOS)
        Catch ex As WebException
        End Try
        Try
            Server_MOTOBOX = Client.DownloadString(Version_MOTOBOX)
        Catch ex As WebException
        End Try
        Try
            Server_MOTOSCAN6 = Client.DownloadString(Version_MOTOSCAN6)
        Catch ex As WebException
        End Try
        Try
            Server_MOTOSCAN5 = Client.DownloadString(Version_MOTOSCAN5)
        Catch ex As WebException
        End Try
        Try
            Server_PELNONO_V = Client.DownloadString(Version_PELNONO_V)
        Catch ex As WebException
        End Try
        Try
            Server_FIO = Client.DownloadString(Version_FIO)
        Catch ex As WebException
        End Try
        Try
            Server_FIOS = Client.DownloadString(Version_FIOS)
        Catch ex As WebException
        End Try
        ' For example, local 3 and server 4 gives True. If both reads fail, 0 < 0 gives False. A
        ' missing local file with server 4 gives True.
        If client_app_version < Server_Version Then 'Neu version hien tai < version server
            Return True
        Else
            Return False
        End If
    End Function
End Module
