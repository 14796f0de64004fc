Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
''' <summary>
''' Report form that loads one of eight Crystal Reports layouts, points its two database connections
''' at local Access files, fills its parameters from the CalCama and CalCam4 forms, and shows it in
''' the viewer.
''' </summary>
Public Class Calcam5
    ''' <summary>
    ''' Used only for AppPath, the folder in which every report and database path below is built.
    ''' </summary>
    Dim calcamApp As New CalCam
    ''' <summary>
    ''' The report files vary by layout (DTm or DT1), by gas (CO2 or not) and by language (no suffix
    ''' for PT, _EN otherwise).
    ''' </summary>
    Dim strReportPath As String = calcamApp.AppPath & "\" & "ap_DTm.rpt"
    Dim strReportPath_EN As String = calcamApp.AppPath & "\" & "ap_DTm_EN.rpt"
    Dim strReportPathDT1 As String = calcamApp.AppPath & "\" & "ap_DT1.rpt"
    Dim strReportPathDT1_EN As String = calcamApp.AppPath & "\" & "ap_DT1_EN.rpt"
    ''' <summary>
    ''' These two databases are bound to the report's first and second data connections in
    ''' Calcam5_Load, in that order.
    ''' </summary>
    Dim path As String = calcamApp.AppPath & "\" & "cpsdbci.mdb"
    Dim path_images As String = calcamApp.AppPath & "\" & "cpdata.mdb"
    Dim strReportPathCO2 As String = calcamApp.AppPath & "\" & "ap_DTmCO2.rpt"
    Dim strReportPathDT1CO2 As String = calcamApp.AppPath & "\" & "ap_DT1CO2.rpt"
    Dim strReportPathCO2_EN As String = calcamApp.AppPath & "\" & "ap_DTmCO2_EN.rpt"
    Dim strReportPathDT1CO2_EN As String = calcamApp.AppPath & "\" & "ap_DT1CO2_EN.rpt"
    ''' <summary>
    ''' Class-level counter that ve_gama uses as its loop variable, so its value persists between
    ''' calls.
    ''' </summary>
    Dim a As Integer
    Private Sub Calcam5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim report As New ReportDocument
        Dim PF, file, desc, file_r, file_co2, file_r_co2, gas_quente As String
        ' Any language value other than "PT" falls through to the English files and labels; the
        ' labels must match the defrost combo text exactly.
        If Main.language = "PT" Then
            file = strReportPath
            file_r = strReportPathDT1
            file_co2 = strReportPathCO2
            file_r_co2 = strReportPathDT1CO2
            PF = "Eléctrica"
            desc = "Água"
            gas_quente = "Gás Quente"
        Else
            file = strReportPath_EN
            file_r = strReportPathDT1_EN
            file_co2 = strReportPathCO2_EN
            file_r_co2 = strReportPathDT1CO2_EN
            PF = "Electrical"
            desc = "Water"
            gas_quente = "Hot Gas"
        End If
        ' Only the exact text "DTm" picks the DTm layout; any other selection, including empty,
        ' picks DT1.
        If CalCama.cbSeleccao.Text = "DTm" Then
            If CalCama.cbGas.Text = "CO2" Then
                report.Load(file_co2)
            Else
                report.Load(file)
            End If
        Else
            If CalCama.cbGas.Text = "CO2" Then
                report.Load(file_r_co2)
            Else
                report.Load(file_r)
            End If
        End If

        ' The loaded report must define at least two data connections, because indexes 0 and 1 are
        ' addressed directly.
        report.DataSourceConnections.Item(0).SetConnection("", path, False)
        report.DataSourceConnections.Item(0).SetLogon("admin", "<db-password>")
        report.DataSourceConnections.Item(1).SetConnection("", path_images, False)
        report.DataSourceConnections.Item(1).SetLogon("admin", "")
        ' Parameters are looked up by name, so each report file must define Aparelho,
        ' DT_corrigido, DTmf, Modelo and Gama.
        Dim FI As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinitions = report.DataDefinition.ParameterFields
        Dim FD As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition = FI.Item("Aparelho")
        Dim PV As CrystalDecisions.Shared.ParameterValues = FD.CurrentValues
        Dim DV As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim key_selection As String = ""

        ' For the three known defrost types, the evaporator text is split and rebuilt: the first
        ' piece is kept, the second loses its first two characters and follows a space, and later
        ' pieces follow "/". Pieces A, xxB and C give "A B/C".
        If CalCama.cbDescongelacao.Text = PF Or CalCama.cbDescongelacao.Text = gas_quente Or CalCama.cbDescongelacao.Text = desc Then
            Dim separator As String = CalCam4.cbEvaporador.Text
            Dim subs() As String = separator.Split(" ")
            Dim pos As Integer = 0
            If CalCama.cbDescongelacao.Text = PF Then
                subs = separator.Split("/E ")
            ElseIf CalCama.cbDescongelacao.Text = gas_quente Then
                subs = separator.Split("/G ")
            ElseIf CalCama.cbDescongelacao.Text = desc Then
                subs = separator.Split("/W ")
            End If

            For Each sub1 As String In subs
                pos += 1
                If pos = 1 Then
                    key_selection += sub1
                End If
                If pos = 2 Then
                    ' Remove(0, 2) throws if the second piece is shorter than two characters.
                    sub1 = sub1.Remove(0, 2)
                    key_selection += " " + sub1
                End If
                If pos > 2 Then
                    key_selection += "/" + sub1
                End If
            Next
        Else

            ' For any other defrost type, the evaporator text is passed through unchanged.
            key_selection = CalCam4.cbEvaporador.Text
        End If


        DV.Value = key_selection
        PV.Add(DV)
        FD.ApplyCurrentValues(PV)
        ' Each parameter repeats the same steps: take its current values, add one fresh discrete
        ' value, then apply.
        FD = FI.Item("DT_corrigido")
        PV = FD.CurrentValues
        DV = New CrystalDecisions.Shared.ParameterDiscreteValue
        DV.Value = CalCam4.tbDTCorrigido.Text
        PV.Add(DV)
        FD.ApplyCurrentValues(PV)
        FD = FI.Item("DTmf")
        PV = FD.CurrentValues
        DV = New CrystalDecisions.Shared.ParameterDiscreteValue
        ' DTmf receives the text of the provisional balance box in kW as it is typed.
        DV.Value = CalCama.tbBalancoProv_kW.Text
        PV.Add(DV)
        FD.ApplyCurrentValues(PV)
        FD = FI.Item("Modelo")
        PV = FD.CurrentValues
        DV = New CrystalDecisions.Shared.ParameterDiscreteValue
        DV.Value = CalCam4.cbEvaporador.Text
        PV.Add(DV)
        FD.ApplyCurrentValues(PV)
        ' Gama is empty when no grid row matches the selected evaporator.
        Dim gama As String = ve_gama()
        FD = FI.Item("Gama")
        PV = FD.CurrentValues
        DV = New CrystalDecisions.Shared.ParameterDiscreteValue
        DV.Value = gama
        PV.Add(DV)
        FD.ApplyCurrentValues(PV)


        ' The report stays open while it is shown and is released only in FormClosed.
        CrystalReportViewer1.ReportSource = report

      
    End Sub

    Private Sub Calcam5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The source is detached from the viewer before the document is closed and disposed;
        ' TryCast skips cleanup when the source is not a ReportDocument.
        Dim report As ReportDocument = TryCast(CrystalReportViewer1.ReportSource, ReportDocument)
        CrystalReportViewer1.ReportSource = Nothing
        If report IsNot Nothing Then
            report.Close()
            report.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the photo file name for the current range and opens that image only to dispose it
    ''' at once; any failure is absorbed by the empty Catch.
    ''' </summary>
    Private Sub imagem()
        Dim ds As DataSet
        Dim PF, desc1, gama, desc As String
        If Main.language = "PT" Then
            PF = "Eléctrica"
            desc1 = "Água"
            desc = "Gás Quente"
        Else
            PF = "Electrical"
            desc1 = "Water"
            desc = "Hot Gas"

        End If
        Try
            gama = ve_gama()
            ' For the three known defrost types, the last two characters of the range are dropped,
            ' so a six-character range keeps its first four.
            If CalCama.cbDescongelacao.Text = PF Or CalCama.cbDescongelacao.Text = desc Or CalCama.cbDescongelacao.Text = desc1 Then
                Dim len As Integer = gama.Length
                gama = gama.Remove(len - 2, 2)
            End If
            Dim tabela As String
            If CalCama.cbGas.Text = "CO2" Then tabela = "CO2" Else tabela = "COBRE"
            ' The range is passed as a positional OleDb parameter, and the gas decides which table
            ' is read.
            Dim da As New OleDbDataAdapter("select EvapFoto from " + tabela + " where " + "range = ?", Arranque.MyConnection)
            da.SelectCommand.Parameters.AddWithValue("?", gama)
            da.TableMappings.Add("Table", "Excel")
            ds = New DataSet
            da.Fill(ds)
            ' The shared connection is closed here after Fill, so other users of
            ' Arranque.MyConnection find it closed.
            Arranque.MyConnection.Close()
            ' The file name comes from the first column of the first row under .\Img, relative to
            ' the current directory; an empty result throws and is caught.
            Dim image As System.Drawing.Image = System.Drawing.Image.FromFile(".\Img\" & ds.Tables(0).Rows(0)(0))
            image.Dispose()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reads the whole file into a byte array; Convert.ToInt32 throws for files longer than
    ''' Int32.MaxValue bytes.
    ''' </summary>
    Private Function carregaImagem(ByVal fileName As String) As Byte()

        Dim fs As FileStream

        fs = New FileStream(fileName, FileMode.Open, FileAccess.Read)

        Dim imageReader As BinaryReader

        imageReader = New BinaryReader(fs)

        Dim image As Byte() = imageReader.ReadBytes(Convert.ToInt32(imageReader.BaseStream.Length()))
        imageReader.Close()

        Return image

    End Function

    ''' <summary>
    ''' Returns column 0 of the first dgGrid1 row whose column 1 equals the selected evaporator
    ''' text, or an empty string when none matches; a cell with no value makes ToString throw.
    ''' </summary>
    Function ve_gama() As String
        For a = 0 To CalCama.dgGrid1.Rows.Count - 1 Step 1
            If CalCam4.cbEvaporador.Text = CalCama.dgGrid1.Rows(a).Cells(1).Value.ToString Then
                ve_gama = CalCama.dgGrid1.Rows(a).Cells(0).Value.ToString
                Exit Function
            End If
        Next
        ve_gama = ""

    End Function




End Class
