' Shows a Crystal Reports document for the unit selected on Climas2, choosing the Portuguese or
' English .rpt file from Main.language. On load it points the report's two data connections at
' Access files in the application folder, fills four parameters from Climas2's controls and hands
' the document to the viewer. ve_gama finds the selected unit in Climas2's grid and returns its
' first cell, which imagem uses to look up a photo file name. On close the report is detached from
' the viewer and disposed.
Imports CrystalDecisions.CrystalReports.Engine 'Crystal Report 
Imports CrystalDecisions.Shared 'Crystal Report (Passar os campos que seleccionamos do parâmetro)
Imports System.Data.OleDb
Imports System.IO
Public Class ClimasAparelho

    ''' <summary>
    ''' The paths below are built once, when the form instance is created, from the folder returned
    ''' by calcam.AppPath().
    ''' </summary>
    Dim calcam As New CalCam
    Dim strReportPath2 As String = calcam.AppPath() + "\ap_DT1.rpt"
    Dim strReportPath2_EN As String = calcam.AppPath() + "\ap_DT1_EN.rpt"
    Dim path As String = calcam.AppPath() + "\cpsdbci.mdb"
    Dim path_images As String = calcam.AppPath() + "\cpdata.mdb"
    ''' <summary>
    ''' Loop index for ve_gama; as a field it keeps the last index checked after each call.
    ''' </summary>
    Dim a As Integer

    Private Sub ClimasAparelho_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rptdocument As ReportDocument = New ReportDocument
        Dim rptpath As String

        Dim MyParameterDiscreteValue As ParameterDiscreteValue
        Dim MyparameterFieldDefinitions As ParameterFieldDefinitions
        Dim rptparameterfielddefinition As ParameterFieldDefinition
        Dim rptparametervalues As ParameterValues

        Dim strcp_selct As String

        Dim Titulo6, Titulo7 As String

        ' Any value other than "PT" selects the English report file and texts.
        If Main.language = "PT" Then
            rptpath = strReportPath2
            strcp_selct = "Eléctrica"
            Titulo6 = "Água"
            Titulo7 = "Gás Quente"

        Else
            rptpath = strReportPath2_EN
            strcp_selct = "Electrical"
            Titulo6 = "Water"
            Titulo7 = "Hot Gas"
        End If

        rptdocument.Load(rptpath)
        ' Connection 0 gets the main database and connection 1 the images database, so this order
        ' has to match the connection order inside the .rpt file.
        rptdocument.DataSourceConnections.Item(0).SetConnection("", path, False)
        rptdocument.DataSourceConnections.Item(0).SetLogon("admin", "<database-password>")


        rptdocument.DataSourceConnections.Item(1).SetConnection("", path_images, False)
        rptdocument.DataSourceConnections.Item(1).SetLogon("admin", "")

        MyparameterFieldDefinitions = rptdocument.DataDefinition.ParameterFields

        'PARAMETRO APARELHO
        rptparameterfielddefinition = MyparameterFieldDefinitions.Item("Aparelho")
        ' Each parameter follows the same sequence: take CurrentValues, add one discrete value,
        ' then ApplyCurrentValues so the report uses it.
        rptparametervalues = rptparameterfielddefinition.CurrentValues

        MyParameterDiscreteValue = New ParameterDiscreteValue
        MyParameterDiscreteValue.Value = Climas2.gbEvaporadorcl2.Text
        rptparametervalues.Add(MyParameterDiscreteValue)
        rptparameterfielddefinition.ApplyCurrentValues(rptparametervalues)

        'PARAMETRO DT_corrigido
        rptparameterfielddefinition = MyparameterFieldDefinitions.Item("DT_corrigido")
        rptparametervalues = rptparameterfielddefinition.CurrentValues

        MyParameterDiscreteValue = New ParameterDiscreteValue
        MyParameterDiscreteValue.Value = Climas2.LbLdt.Text
        rptparametervalues.Add(MyParameterDiscreteValue)
        rptparameterfielddefinition.ApplyCurrentValues(rptparametervalues)

        'PARAMETRO DTmf
        rptparameterfielddefinition = MyparameterFieldDefinitions.Item("DTmf")
        rptparametervalues = rptparameterfielddefinition.CurrentValues

        MyParameterDiscreteValue = New ParameterDiscreteValue
        MyParameterDiscreteValue.Value = Climas2.LbLtotal.Text
        rptparametervalues.Add(MyParameterDiscreteValue)
        rptparameterfielddefinition.ApplyCurrentValues(rptparametervalues)

        'PARAMETRO Modelo
        rptparameterfielddefinition = MyparameterFieldDefinitions.Item("Modelo")
        rptparametervalues = rptparameterfielddefinition.CurrentValues

        MyParameterDiscreteValue = New ParameterDiscreteValue
        ' Modelo gets the same text as Aparelho, the selected unit from Climas2.
        MyParameterDiscreteValue.Value = Climas2.gbEvaporadorcl2.Text
        rptparametervalues.Add(MyParameterDiscreteValue)
        rptparameterfielddefinition.ApplyCurrentValues(rptparametervalues)

        CrystalReportViewer1.ReportSource = rptdocument
    End Sub

    Private Sub imagem()
        Try
            Dim tb As DataSet
            Dim gama As String = ve_gama()
            Dim imagemPaers As Image
            ' OleDb binds ? placeholders by position, so the single parameter added below fills it
            ' whatever its name.
            Dim dadapter As OleDbDataAdapter = New OleDbDataAdapter("select EvapFoto from COBRE where range = ?", Arranque.MyConnection)
            dadapter.SelectCommand.Parameters.AddWithValue("?", gama)
            dadapter.TableMappings.Add("Table", "Excel")

            tb = New DataSet
            dadapter.Fill(tb)
            Arranque.MyConnection.Close()

            ' The file is resolved against the current working directory, not AppPath; if ve_gama
            ' matched nothing and the query returns no row, Rows(0) throws and the empty Catch
            ' ends the method quietly.
            imagemPaers = Image.FromFile(".\Img\" + tb.Tables(0).Rows(0).Item(0))
            imagemPaers.Dispose()
        Catch ex As Exception

        End Try

    End Sub
    Private Function carregaImagem(ByVal fileName As String) As Byte()
        ' Reads the whole file into one array; Convert.ToInt32 throws OverflowException for files
        ' longer than Int32.MaxValue bytes.
        Using fs As FileStream = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            Using Reader As BinaryReader = New BinaryReader(fs)

                ' Tamanho da imagem em bytes  
                carregaImagem = Reader.ReadBytes(Convert.ToInt32(Reader.BaseStream.Length))
            End Using
        End Using
    End Function
    Public Function ve_gama() As String
        ' With an empty grid the loop does not run and the function returns "". A cell whose Value
        ' is Nothing makes ToString throw.
        For a = 0 To Climas2.dgGrid1.Rows.Count - 1
            ' Matches on the second column and returns the first, e.g. a row ("R1", "EV-10") gives
            ' "R1" when the selected text is "EV-10".
            If Climas2.gbEvaporadorcl2.Text = Climas2.dgGrid1.Rows(a).Cells(1).Value.ToString Then
                ve_gama = Climas2.dgGrid1.Rows(a).Cells(0).Value.ToString
                Exit Function
            End If
        Next a
        ve_gama = ""
    End Function

    Private Sub ClimasAparelho_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing if the viewer holds no ReportDocument; the source is cleared
        ' before Close so the viewer stops using the document that is then disposed.
        Dim report As ReportDocument = TryCast(CrystalReportViewer1.ReportSource, ReportDocument)
        CrystalReportViewer1.ReportSource = Nothing
        If report IsNot Nothing Then
            report.Close()
            report.Dispose()
        End If
    End Sub
End Class
