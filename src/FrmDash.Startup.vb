' Startup half of the dashboard form. The constructor binds the update delegates to their handlers
' on this form, and Load then hands the form to each user control. Load next creates the serial
' and network comm helpers, fills the parity and port pickers and reads Master.csv into
' masterItems. Only after that does it call loadControlsFromMasterCSVData, so masterItems must be
' filled first. Closing the form shuts whichever comm helpers exist.
Imports System.IO.Ports
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider

Imports System.Net.Sockets

Partial Public Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    Friend isNetwork As Boolean = False
    Friend writingLogFile As Boolean = False
    Friend masterItems As New List(Of CSV_Data_Item)
    Friend causeValues As String() = New String() {"??????????", "Tap Change", "Tap Neut", "Tap RaiseN", "Tap LowerN", "VLC Lower", "VLC Off", "VLC Upper", "VRC Off", "VRC Stage1", "VRC Stage2", "VRC Stage3", "VRC Local", "VRC Auto1", "VRC Auto2", "Fw PwrFlow", "Rv PwrFlow", "Reg Config", "Sys Config", "Dmd Config", "Harm Cfg", "Password", "Log Setup", "Comm Cfg", "Power Down", "Power Up", "LowCurrent", "Auto Inhib", "Tap Track ", "Neutralite", "Tap Pos ??", "Low PT", "Iload High", "NV RAM", "Low Batt", "High Volts", "NotIn Auto", "RaiseLimit", "LowerLimit", "Self Test", "Remote R/L"}

    Public Sub New()
        InitializeComponent()
        ' The delegate fields are assigned after InitializeComponent, so they are set before Load
        ' runs.
        updateDownloadStatusChanger = New updateDownloadStatus(AddressOf DownloadStatusUpdate)
        updateStatusChanger = New updateStatus(AddressOf SetStatus)
        updateReadChanger = New updateRead(AddressOf readData)
        logTimeoutChanger = New updateLogFile(AddressOf WriteLogFile)
        writeCompleteChanger = New writeComplete(AddressOf writeCompleted)
    End Sub

    Private Sub FrmDash_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The helpers are only created in Load, so they stay Nothing if Load threw before reaching
        ' them.
        If serUtil IsNot Nothing Then
            serUtil.closeConnection()
        End If
        If netUtil IsNot Nothing Then
            netUtil.closeConnection()
        End If
    End Sub

#Region "Loading"
    'MASTER DATA LOAD - Start
    Private Sub FrmDash_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            UCConfig.loadUC(Me)
            UCAdvConfig.loadUC(Me)
            UcMaintenance1.loadUC(Me)
            UcComm.loadUC(Me)
            UcDiagnostics1.loadUC(Me)
            UcCountersMain.loadUC(Me)
            UcMeterMain.loadUC(Me)
            UcReg.loadUC(Me)
            UcCommonControls1.loadUC(Me)
            UcPasswords1.loadUC(Me)
            UCFwdReverseDemand.loadUC(Me)
            UcLogs1.loadUC(Me)
            UcLogSetup1.loadUC(Me)
            UcAlerts1.loadUC(Me)
            UcPseudoManual1.loadUC(Me)

            ' Both helpers are created after every user control has been given the form and before
            ' the CSV is read.
            serUtil = New SerialCommUtil(Me)
            netUtil = New NetworkCommUtil(Me)
            loadParity()
            loadPorts()

            ' loadDataFromCSV reports its own errors, so Load still reaches the control population
            ' step, with masterItems possibly empty.
            Try
                loadDataFromCSV("Master.csv")
            Catch ex As Exception
                MsgBox("Unable to read excel file.")

            End Try

            loadControlsFromMasterCSVData(Me, True, New List(Of String))

            TCMain.SelectedTabPage = tpConfig

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub loadDataFromCSV(ByVal fileName As String)
        Try
            ' Clearing first makes a second load replace the list rather than append to it.
            masterItems.Clear()

            ' ReadWrite sharing lets the file open even while another process holds it for
            ' writing; the bare name resolves against the current working directory.
            Dim fs As New System.IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Dim file_reader As New System.IO.StreamReader(fs)


            ' The first row is a header and is discarded.
            file_reader.ReadLine()


            While file_reader.EndOfStream = False
                Dim result As String = file_reader.ReadLine
                ' The split ignores quoting, so commas inside a quoted lookup break it into extra
                ' fields. The loop below rejoins them: for A,1,2,x,y,1,"0=Off,1=On",#,note, fields
                ' 6 and 7 give 0=Off,1=On once quotes are stripped, and the # stops the loop.
                Dim sections As String() = result.Split(","c)
                ' Rows with fewer than six fields are skipped without notice.
                If sections.Length >= 6 Then
                    Dim newItem As New CSV_Data_Item
                    With newItem
                        .menu_type = sections(0)
                        .point_index = sections(1)
                        .point_number = sections(2)
                        .expect_Values = sections(3)
                        .current_Values = sections(4)
                        .scale_Factor = sections(5)
                        .stringLookup = ""
                        For x As Integer = 6 To sections.Length - 1
                            'comment
                            If sections(x) = "#" Then
                                Exit For
                            End If
                            If .stringLookup.Length > 0 Then
                                .stringLookup = .stringLookup & "," & sections(x)
                            Else
                                .stringLookup = sections(x)
                            End If
                        Next
                        .stringLookup = .stringLookup.Replace("""", "")
                        ' Rows with a blank index or number are read but not kept.
                        If newItem.point_index <> "" And newItem.point_number <> "" Then
                            masterItems.Add(newItem)
                        End If
                    End With
                End If
            End While
            file_reader.Close()
            file_reader.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show("Error opening config file: " & ex.ToString)
        End Try
    End Sub

    Private Sub loadParity()
        ' Parity names come from the enum, so the default text is its first name, None.
        CBEParity.Properties.Items.AddRange([Enum].GetNames(GetType(Parity)))
        CBEParity.Text = CBEParity.Properties.Items(0)
    End Sub

    Private Sub loadPorts()
        Try
            ' With no ports found the text is left unchanged. Any exception here is swallowed so
            ' the form still opens.
            CBEComPort.Properties.Items.AddRange(SerialPort.GetPortNames())
            If CBEComPort.Properties.Items.Count > 0 Then
                CBEComPort.Text = CBEComPort.Properties.Items(0)
            End If
        Catch

        End Try

    End Sub
#End Region


End Class
