''' <summary>
''' Computes a room's interior volume and floor area, storage capacity, load density and several
''' fitted curve values from the given dimensions and from controls on the CalCama form. When the
''' CalCama form's exterior-measurement box is checked, panel thicknesses are subtracted from the
''' dimensions, either one common thickness or per-wall values. Curve coefficients are chosen by
''' matching combo-box text against labels, in the language set by Main.language. It also checks an
''' operator and password against tEmpregados through a BD instance. The remaining members store
''' values behind properties whose setters show any error in a message box.
''' </summary>
Public Class CalCam
    ''' <summary>
    ''' Numeric fields start at -1 and text fields at an empty string until a property or update
    ''' routine assigns them.
    ''' </summary>
    Private tCompTosco As Double = -1, tLargTosco As Double = -1, tAltTosco As Double = -1
    Private tTempNorte As Integer = -1, tTempEste As Integer = -1, tTempSul As Integer = -1, tTempOeste As Integer = -1
    Private tTempTecto As Integer = -1, tTempChao As Integer = -1
    Private tEspNorte As Integer = -1, tEspEste As Integer = -1, tEspSul As Integer = -1, tEspOeste As Integer = -1
    Private tEspTecto As Integer = -1, tEspChao As Integer = -1
    Private tMatNorte As String = "", tMatEste As String = "", tMatSul As String = "", tMatOeste As String = ""
    Private tMatTecto As String = "", tMatChao As String = ""
    Private tCompFinal As Double = -1, tAltFinal As Double = -1, tLargFinal As Double = -1
    Private tVolume As Double = -1, tArea As Double = -1
    ''' <summary>
    ''' Each CalCam gets its own BD instance, which Existe uses to run its query.
    ''' </summary>
    Private baseDados As New BD()

    Public Sub New()

    End Sub

    Public Sub New(ByVal tAltTosco As Integer, ByVal tCompTosco As Integer, ByVal tLargTosco As Integer)

    End Sub

    Private Sub ActualizaDadosTosco(ByVal tCompTosco As Double, ByVal tAltTosco As Double, ByVal tLargTosco As Double)

    End Sub

    Property CompTosco() As Double
        Get
            Return Me.tCompTosco
        End Get
        Set(ByVal value As Double)
            ' Setters wrap the assignment in Try and show any exception in a message box instead
            ' of rethrowing it. Every property below follows this same pattern.
            Try
                Me.tCompTosco = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir o Comprimento Tosco")
            End Try
        End Set
    End Property

    Property LargTosco() As Double
        Get
            Return Me.tLargTosco
        End Get
        Set(ByVal value As Double)
            Try
                Me.tLargTosco = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a password a Largura Tosco")
            End Try
        End Set
    End Property

    Property AltTosco() As Double
        Get
            Return Me.tAltTosco
        End Get
        Set(ByVal value As Double)
            Try
                Me.tAltTosco = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a password a Altura Tosco")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Assigns through the properties rather than the fields, so each value goes through its
    ''' setter's error handling.
    ''' </summary>
    Private Sub ActualizaDadosTemp(ByVal tTempNorte As Integer, ByVal tTempEste As Integer, ByVal tTempSul As Integer, ByVal tTempOeste As Integer, ByVal tTempTecto As Integer, ByVal tTempChao As Integer)
        Me.TempNorte = tTempNorte
        Me.TempEste = tTempEste
        Me.TempSul = tTempSul
        Me.TempOeste = tTempOeste
        Me.TempTecto = tTempTecto
        Me.TempChao = tTempChao
    End Sub

    Property TempNorte() As Integer
        Get
            Return Me.tTempNorte
        End Get
        Set(ByVal value As Integer)
            Try
                Me.tTempNorte = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a Temperatura Norte")
            End Try
        End Set
    End Property

    Property TempEste() As Integer
        Get
            Return Me.tTempEste
        End Get
        Set(ByVal value As Integer)
            Try
                Me.tTempEste = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a Temperatura Este")
            End Try
        End Set
    End Property

    Property TempSul() As Integer
        Get
            Return Me.tTempSul
        End Get
        Set(ByVal value As Integer)
            Try
                Me.tTempSul = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a Temperatura Sul")
            End Try
        End Set
    End Property

    Property TempOeste() As Integer
        Get
            Return Me.tTempOeste
        End Get
        Set(ByVal value As Integer)
            Try
                Me.tTempOeste = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a Temperatura Oeste")
            End Try
        End Set
    End Property

    Property TempTecto() As Integer
        Get
            Return Me.tTempTecto
        End Get
        Set(ByVal value As Integer)
            Try
                Me.tTempTecto = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a Temperatura Tecto")
            End Try
        End Set
    End Property

    Property TempChao() As Integer
        Get
            Return Me.tTempChao
        End Get
        Set(ByVal value As Integer)
            Try
                Me.tTempChao = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a Temperatura Chao")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' An overload with the same name, told apart by its two Double parameters. It sets Volume and
    ''' Area rather than temperatures.
    ''' </summary>
    Private Sub ActualizaDadosTemp(ByVal tVolume As Double, ByVal tArea As Double)
        Me.Volume = tVolume
        Me.Area = tArea
    End Sub

    Property Volume() As Double
        Get
            Return Me.tVolume
        End Get
        Set(ByVal value As Double)
            Try
                Me.tVolume = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir o volume")
            End Try
        End Set
    End Property

    Property Area() As Double
        Get
            Return Me.tArea
        End Get
        Set(ByVal value As Double)
            Try
                Me.tArea = value
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Atribuir a area")
            End Try
        End Set
    End Property

    'verifica se o utilizador password existe
    Private Function Existe(ByVal Operador As String, ByVal Password As Integer) As Boolean
        Try
            ' Single quotes in the operator name are doubled before it is embedded in the SQL, so
            ' O'Neil becomes 'O''Neil'. The Integer password is appended as plain digits.
            Dim sqle As String = "SELECT * FROM tEmpregados WHERE tEmpregados.operador='" & Replace(Operador, "'", "''") & "' and tEmpregados.password=" & Password & ""
            Dim dsUserExist As DataSet = baseDados.sqlQuery(sqle)
            ' Any matching row counts as a match. A failed query shows a message and falls through
            ' to False.
            If dsUserExist.Tables(0).Rows.Count > 0 Then
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "erro user")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Existe already catches its own errors, so this wrapper returns False both when there is no
    ''' match and when the query fails.
    ''' </summary>
    Public Function ExisteBD(ByVal operador As String, ByVal Password As Integer) As Boolean
        Try
            If Existe(operador, Password) = True Then
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Verificar se existe Utilizador")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The result is rounded to 2 decimals. If an exception occurs, v keeps its default of 0, and
    ''' that 0 is returned after the message.
    ''' </summary>
    Public Function CalculaVolume(ByVal Comp As Double, ByVal larg As Double, ByVal alt As Double) As Double
        Dim v As Double
        Try
            ' The construction type is matched against its label in either language. Only this
            ' type subtracts thickness from both the top and the bottom of the height.
            If CalCama.cbTipoConstrucao.Text = "Painel com Chão Isolado" Or CalCama.cbTipoConstrucao.Text = "Floor Panel insulated" Then
                If CalCama.bMedicoesExt.Checked = True Then
                    If CalCama.Esp = False Then
                        ' Thickness text is divided by 1000 to match the dimension units. For
                        ' example, 5 x 4 x 3 with a thickness of 100 gives 4.8 x 2.8 x 3.8 =
                        ' 51.072, which rounds to 51.07. Text that cannot convert to Double throws
                        ' and leaves 0.
                        v = (Comp - ((CType(CalCama.tbEspessura.Text, Double) * 2) / 1000)) * (alt - ((CType(CalCama.tbEspessura.Text, Double) * 2) / 1000)) * (larg - ((CType(CalCama.tbEspessura.Text, Double) * 2) / 1000))
                        v = Math.Round(v, 2)
                    Else
                        ' Per-wall thicknesses are used instead: north plus south shortens the
                        ' length, west plus east shortens the width, and ceiling plus floor
                        ' shortens the height.
                        v = (Comp - ((CalCama.EspNorte + CalCama.EspSul) / 1000)) * (alt - ((CalCama.EspTecto + CalCama.EspChao) / 1000)) * (larg - ((CalCama.EspOeste + CalCama.EspEste) / 1000))
                        v = Math.Round(v, 2)
                    End If
                Else
                    ' With interior measurements, the dimensions are multiplied as given.
                    v = Comp * alt * larg
                    v = Math.Round(v, 2)
                End If
            Else
                If CalCama.bMedicoesExt.Checked = True Then
                    If CalCama.Esp = False Then
                        ' Here the height loses only one thickness, so the same 5 x 4 x 3 room
                        ' with thickness 100 gives 4.8 x 2.9 x 3.8 = 52.896, which rounds to 52.9.
                        v = (Comp - ((CType(CalCama.tbEspessura.Text, Double) * 2) / 1000)) * (alt - (CType(CalCama.tbEspessura.Text, Double) / 1000)) * (larg - ((CType(CalCama.tbEspessura.Text, Double) * 2) / 1000))
                        v = Math.Round(v, 2)
                    Else
                        ' Per-wall case for this type, where only the ceiling thickness is taken
                        ' off the height.
                        v = (Comp - ((CalCama.EspNorte + CalCama.EspSul) / 1000)) * (alt - (CalCama.EspTecto / 1000)) * (larg - ((CalCama.EspOeste + CalCama.EspEste) / 1000))
                        v = Math.Round(v, 2)
                    End If
                Else
                    v = Comp * alt * larg
                    v = Math.Round(v, 2)
                End If
            End If
        Catch ex As Exception
            If Main.language = "PT" Then
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro no cálculo do volume da câmara!")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Error in calculating camera volume!")
            End If
        End Try
        Return v
    End Function

    ''' <summary>
    ''' Uses the same rules as CalculaVolume for length and width, but the result is not rounded.
    ''' For example, 5 x 4 with thickness 100 gives 18.24. On an error, the message is shown and 0
    ''' is returned.
    ''' </summary>
    Public Function CalculaArea(ByVal Comp As Double, ByVal Larg As Double) As Double
        Dim vArea As Double
        Try
            If CalCama.bMedicoesExt.Checked = True Then
                If CalCama.Esp = False Then
                    vArea = (Comp - ((Convert.ToDouble(CalCama.tbEspessura.Text) * 2) / 1000)) * (Larg - ((Convert.ToDouble(CalCama.tbEspessura.Text) * 2) / 1000))
                Else
                    vArea = (Comp - ((CalCama.EspNorte + CalCama.EspSul) / 1000)) * (Larg - ((CalCama.EspOeste + CalCama.EspEste) / 1000))
                End If
            Else
                vArea = Comp * Larg
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro no cálculo da área da câmara!")
        End Try
        Return vArea
    End Function

    ''' <summary>
    ''' Multiplies volume by density and rounds to 2 decimals, so 51.07 x 250 gives 12767.5. A
    ''' multiplication error leaves 0.
    ''' </summary>
    Public Function CalculaCapacidadeArmazenagem(ByVal Vol As Double, ByVal DensCarga As Integer) As Double
        Dim CapacidadeArmazenagem As Double
        Try
            CapacidadeArmazenagem = Vol * DensCarga
            CapacidadeArmazenagem = Math.Round(CapacidadeArmazenagem, 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro no cálculo da Capacidade de Armazenagem!")
        End Try
        Return CapacidadeArmazenagem
    End Function

    ''' <summary>
    ''' The integer input is multiplied by 10 before dividing by the volume. For example, 1277 with
    ''' volume 51.07 gives 12770 / 51.07, about 250.05. A volume of 0 gives an infinite or NaN
    ''' Double rather than an exception.
    ''' </summary>
    Public Function CalculaDensCarga(ByVal Vol As Double, ByVal CapacidadeArmazenagem10 As Integer) As Double
        Dim DensidadeCarga As Double
        Try
            DensidadeCarga = (CapacidadeArmazenagem10 * 10) / Vol
            DensidadeCarga = Math.Round(DensidadeCarga, 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro no cálculo da Densidade de Carga!")
        End Try
        Return DensidadeCarga
    End Function

    ''' <summary>
    ''' Computes a x V^b, with a and b chosen by the service-type combo text and the sign of the
    ''' tbInterior value. For example, "Normal" at a value of 0 or above with V = 51.07 gives about
    ''' 615. Text that matches no label shows a message and returns 0. Nothing here is wrapped in
    ''' Try, so text in tbInterior that is not a number throws to the caller.
    ''' </summary>
    Public Function QAR(ByVal volumeinterior As Double) As Double
        Dim result As Double
        Dim Fraco As String
        Dim Normal As String
        Dim Forte As String
        Dim Muito_Forte As String
        ' The labels follow Main.language, so the comparisons only match combo text in the current
        ' language.
        If Main.language = "PT" Then
            Fraco = "Fraco"
            Normal = "Normal"
            Forte = "Forte"
            Muito_Forte = "Muito Forte"
        Else
            Fraco = "Weak"
            Normal = "Normal"
            Forte = "Strong"
            Muito_Forte = "Very Strong"
        End If
        ' Zero counts as the non-negative case, which uses the first set of coefficients.
        If CType(CalCama.tbInterior.Text, Double) >= 0 Then
            If CalCama.cbTipoServico.Text = Fraco Then
                result = 55.779 * Math.Pow(volumeinterior, 0.4808)
            ElseIf CalCama.cbTipoServico.Text = Normal Then
                result = 92.685 * Math.Pow(volumeinterior, 0.4811)
            ElseIf CalCama.cbTipoServico.Text = Forte Then
                result = 137.79 * Math.Pow(volumeinterior, 0.4828)
            ElseIf CalCama.cbTipoServico.Text = Muito_Forte Then
                result = 186.3 * Math.Pow(volumeinterior, 0.4802)
            Else
                If Main.language = "PT" Then
                    MsgBox("Tipo de Produto Errado > 0!")
                Else
                    MsgBox("Wrong Product Type > 0!")
                End If
            End If
        Else
            If CalCama.cbTipoServico.Text = Fraco Then
                result = 46.782 * Math.Pow(volumeinterior, 0.4689)
            ElseIf CalCama.cbTipoServico.Text = Normal Then
                result = 77.644 * Math.Pow(volumeinterior, 0.4696)
            ElseIf CalCama.cbTipoServico.Text = Forte Then
                result = 119.96 * Math.Pow(volumeinterior, 0.4638)
            ElseIf CalCama.cbTipoServico.Text = Muito_Forte Then
                result = 154.7 * Math.Pow(volumeinterior, 0.4701)
            Else
                If Main.language = "PT" Then
                    MsgBox("Tipo de Produto Errado < 0!")
                Else
                    MsgBox("Wrong Product Type < 0!")
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Evaluates a quadratic in temp whose coefficients are picked by an exact match on the
    ''' condition string, including the degree sign and "%HR". For example, "20°C/60%HR" with temp
    ''' -20 gives -0.8 + 10.844 + 10.444 = 20.488. A string that matches no entry shows a message
    ''' and returns 0.
    ''' </summary>
    Public Function KRAAR(ByVal Temp_Humid As String, ByVal temp As Integer) As Double
        Dim result As Double
        If Temp_Humid = "5°C/80%HR" Then
            result = -0.0013 * Math.Pow(temp, 2) - 0.4848 * temp + 2.3206
        ElseIf Temp_Humid = "5°C/75%HR" Then
            result = -0.0015 * Math.Pow(temp, 2) - 0.4897 * temp + 3.7115
        ElseIf Temp_Humid = "10°C/70%HR" Then
            result = -0.0012 * Math.Pow(temp, 2) - 0.492 * temp + 4.6252
        ElseIf Temp_Humid = "13°C/70%HR" Then
            result = -0.0016 * Math.Pow(temp, 2) - 0.5049 * temp + 5.945
        ElseIf Temp_Humid = "15°C/65%HR" Then
            result = -0.0016 * Math.Pow(temp, 2) - 0.5062 * temp + 6.9196
        ElseIf Temp_Humid = "18°C/65%HR" Then
            result = -0.0018 * Math.Pow(temp, 2) - 0.5331 * temp + 8.8639
        ElseIf Temp_Humid = "20°C/60%HR" Then
            result = -0.002 * Math.Pow(temp, 2) - 0.5422 * temp + 10.444
        ElseIf Temp_Humid = "23°C/60%HR" Then
            result = -0.0021 * Math.Pow(temp, 2) - 0.5523 * temp + 12.982
        ElseIf Temp_Humid = "25°C/60%HR" Then
            result = -0.0015 * Math.Pow(temp, 2) - 0.549 * temp + 14.886
        ElseIf Temp_Humid = "28°C/60%HR" Then
            result = -0.002 * Math.Pow(temp, 2) - 0.5634 * temp + 17.672
        ElseIf Temp_Humid = "30°C/60%HR" Then
            result = -0.0022 * Math.Pow(temp, 2) - 0.5661 * temp + 19.77
        ElseIf Temp_Humid = "33°C/60%HR" Then
            result = -0.0025 * Math.Pow(temp, 2) - 0.5786 * temp + 22.99
        ElseIf Temp_Humid = "35°C/60%HR" Then
            result = -0.002 * Math.Pow(temp, 2) - 0.5833 * temp + 25.473
        ElseIf Temp_Humid = "38°C/60%HR" Then
            result = -0.0016 * Math.Pow(temp, 2) - 0.5941 * temp + 29.416
        ElseIf Temp_Humid = "40°C/60%HR" Then
            result = -0.0011 * Math.Pow(temp, 2) - 0.6085 * temp + 32.005
        Else
            If Main.language = "PT" Then
                MsgBox("Erro! Temperatura/Humidade não existe")
            Else
                MsgBox("Error! Temperature/Humidity does not exist")
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' No return type is declared, so the Double is returned as Object. For example, 0 gives 232.25
    ''' and -20 gives -1.32 + 104.334 + 232.25 = 335.264.
    ''' </summary>
    Public Function FactorCP(ByVal Temp_Interior As Integer)
        Dim result As Double
        'y = -0.0033x2 - 5.2167x + 232.25
        result = -0.0033 * (Math.Pow(Temp_Interior, 2)) - 5.2167 * Temp_Interior + 232.25
        Return result
    End Function

    ''' <summary>
    ''' Returns the folder of the entry assembly, which is the program that started, not necessarily
    ''' the assembly holding this class.
    ''' </summary>
    Public Function AppPath() As String
        Return System.IO.Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly.Location)
    End Function

    ''' <summary>
    ''' Returns the last character as a one-character string, typed as Object. An empty string makes
    ''' Substring(-1) throw ArgumentOutOfRangeException.
    ''' </summary>
    Function last(ByVal str As String)
        Dim customstr As String
        customstr = str.Substring(str.Length - 1)
        Return customstr
    End Function
End Class
