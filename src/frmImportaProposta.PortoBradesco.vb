' Reads a pasted insurance proposal from TextBox1 and fills the shared stImporta record with fixed
' insurer data, the client's person type (F or J), the client name, sometimes the CPF/CNPJ, and a
' vehicle description. There is one method per insurer and document layout. Each method first sets
' constant fields, then finds anchor labels in the text and reads values from lines at fixed
' offsets above or below them. TextBox1 must already hold the document text before a method runs,
' and the caller reads stImporta afterwards. Every method returns True even when its Catch block
' ran.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraReports.Expressions
Imports DevExpress.XtraRichEdit.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraPdfViewer
Imports MimeTypeMap.List

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Windows Porto Seguro layout. The name is on the line after the "Nome" header, and the word
    ''' giving the person type may follow it on that same line.
    ''' </summary>
    Public Function importar_auto_porto()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05886"

            stImporta.versao = "WINDOWS"
            stImporta.seguradora = "PORTO SEGURO"

            Dim indice As Integer
            indice = verifica_linha_texto(TextBox1, "Nome")
            ' "Física" is tested before "Jurídica", so a line holding both words yields F. When a
            ' word is found, conteudo_linha_antestexto reads the name from that line with the word
            ' as its marker.
            If verificar_texto_existe(TextBox1, "Física", indice + 1) = True Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(indice + 1), "Física", True))
            Else
                If verificar_texto_existe(TextBox1, "Jurídica", indice + 1) = True Then
                    stImporta.pessoa = "J"
                    stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(indice + 1), "Jurídica", True))
                Else
                    ' Neither type word is on the line, so the person type defaults to F and the
                    ' whole line becomes the name.
                    stImporta.pessoa = "F"
                    stImporta.nomecliente = UCase(conteudo_linha(TextBox1, (indice + 1)))
                End If
            End If

            indice = verifica_linha_texto(TextBox1, "Código FIPE Veículo")
            If indice <> 0 Then
                If IsNumeric(conteudo_linha(TextBox1, (indice + 1))) = True Then
                    stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(indice + 2)))
                Else
                    stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(indice + 1)))
                End If
            End If

        Catch ex As Exception
            ' Any exception stops parsing at the failing step and is reported through erro_comum.
            ' Fields set before that step keep their values.
            erro_comum(Err.Description)
        End Try

        ' The function has no declared type, so it returns an Object. The value is True whether or
        ' not an exception was caught.
        Return True

    End Function

    ''' <summary>
    ''' Porto Seguro web layout. The name line is two lines below "PROPONENTE", and the person type
    ''' word may be on that line or on the next one.
    ''' </summary>
    Public Function importar_auto_porto_web()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05886"

            stImporta.versao = "WEB"
            stImporta.seguradora = "PORTO SEGURO"

            Dim indice As Integer
            indice = verifica_linha_texto(TextBox1, "PROPONENTE")
            ' The checks run in a fixed order. First comes the type word on the name line, where
            ' the name is read before the word. Next comes the type word on the following line,
            ' where the whole name line is kept. If neither matches, the type defaults to F.
            If verificar_texto_existe(TextBox1, "Física", indice + 2) = True Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(indice + 2), "Física", True))
            Else
                If verificar_texto_existe(TextBox1, "Jurídica", indice + 2) = True Then
                    stImporta.pessoa = "J"
                    stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(indice + 2), "Jurídica", True))
                Else
                    ' Here the type word sits on the line after the name, so the name line at
                    ' indice + 2 is taken whole.
                    If verificar_texto_existe(TextBox1, "Física", indice + 3) = True Then
                        stImporta.pessoa = "F"
                        stImporta.nomecliente = UCase(conteudo_linha(TextBox1, (indice + 2)))
                    Else
                        If verificar_texto_existe(TextBox1, "Jurídica", indice + 3) = True Then
                            stImporta.pessoa = "J"
                            stImporta.nomecliente = UCase(conteudo_linha(TextBox1, (indice + 2)))
                        Else
                            stImporta.pessoa = "F"
                            stImporta.nomecliente = UCase(conteudo_linha(TextBox1, (indice + 2)))
                        End If
                    End If
                End If
            End If

            indice = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
            ' Description source is the line after the "Uso Interno da Seguradora Data/Hora"
            ' header.
            If indice <> 0 Then
                Dim linha As String
                linha = conteudo_linha_alfa(TextBox1.Lines(indice + 1))
                ' tirar_ultimo_bloco runs twice, so two trailing blocks are removed from that line
                ' before the remainder becomes the description.
                linha = tirar_ultimo_bloco(linha)
                linha = tirar_ultimo_bloco(linha)
                stImporta.descricaoseguro = UCase(linha)
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Porto Seguro 2021 layout. The name is on the line after "Proponente / Segurado(a)", and the
    ''' vehicle is framed by the "Portas/Combustível" and "Placa Chassi" labels.
    ''' </summary>
    Public Function importar_auto_porto_2021()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05886"

            stImporta.versao = "2021"
            stImporta.seguradora = "PORTO SEGURO"

            Dim indice As Integer
            indice = verifica_linha_texto(TextBox1, "Proponente / Segurado(a)")
            If indice <> 0 Then
                ' The "CNPJ" test looks at the header line itself, not at the name line. A match
                ' makes the client J, and the name line then loses its last block. Otherwise the
                ' line is kept whole and the type is F.
                If verificar_texto_existe(TextBox1, "CNPJ", indice) = True Then
                    stImporta.pessoa = "J"
                    Dim linha As String
                    linha = UCase(conteudo_linha(TextBox1, indice + 1))
                    linha = tirar_ultimo_bloco(linha)
                    stImporta.nomecliente = linha
                Else
                    stImporta.pessoa = "F"
                    stImporta.nomecliente = UCase(conteudo_linha(TextBox1, indice + 1))
                End If

            End If

            indice = verifica_linha_texto(TextBox1, "Portas/Combustível")
            ' The header line and the five lines after it are joined with spaces. This lets the
            ' text between "Portas/Combustível" and "Placa Chassi" be cut out even when it wraps
            ' across lines.
            If indice <> 0 Then
                Dim linha As String
                linha = conteudo_linha(TextBox1, indice)
                linha = linha + " " + conteudo_linha(TextBox1, (indice + 1))
                linha = linha + " " + conteudo_linha(TextBox1, (indice + 2))
                linha = linha + " " + conteudo_linha(TextBox1, (indice + 3))
                linha = linha + " " + conteudo_linha(TextBox1, (indice + 4))
                linha = linha + " " + conteudo_linha(TextBox1, (indice + 5))
                ' The chain of steps is: text between the two labels, then the part before "/",
                ' then trimmed, then without its last block, then the part after "-".
                linha = RotinasImportacao.conteudo_linha_entretexto(linha, "Portas/Combustível", "Placa Chassi")
                linha = RotinasImportacao.conteudo_linha_antestexto(linha, "/", True)
                linha = Microsoft.VisualBasic.Trim(linha)
                linha = tirar_ultimo_bloco(linha)
                linha = conteudo_linha_apostexto(linha, "-")
                linha = Trim(linha)
                stImporta.descricaoseguro = UCase(linha)

                ' If the result still begins with a hyphen, Mid from position 2 for Len - 1
                ' characters drops only that character. For example, "-ABC 1.0" (8 characters)
                ' becomes "ABC 1.0", which is then trimmed again.
                If Mid(stImporta.descricaoseguro, 1, 1) = "-" Then
                    stImporta.descricaoseguro = Mid(stImporta.descricaoseguro, 2, (Len(stImporta.descricaoseguro) - 1))
                    stImporta.descricaoseguro = Trim(stImporta.descricaoseguro)
                End If
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Porto Seguro 2026 layout. The name is the line after "Segurado(a)", and the vehicle line
    ''' follows "Veículo".
    ''' </summary>
    Public Function importar_auto_porto_2026()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05886"

            stImporta.versao = "2026"
            stImporta.seguradora = "PORTO SEGURO"

            Dim indice As Integer
            indice = verifica_linha_texto(TextBox1, "Segurado(a)")
            If indice <> 0 Then
                ' The person type depends only on "Nascimento" appearing two lines below the
                ' header: present gives F, absent gives J. In both cases the name comes from the
                ' line right after the header.
                If verificar_texto_existe(TextBox1, "Nascimento", indice + 2) = True Then
                    stImporta.pessoa = "F"
                    stImporta.nomecliente = UCase(conteudo_linha(TextBox1, indice + 1))
                Else
                    stImporta.pessoa = "J"
                    stImporta.nomecliente = UCase(conteudo_linha(TextBox1, indice + 1))
                End If
            End If

            indice = verifica_linha_texto(TextBox1, "Veículo")
            If indice <> 0 Then
                Dim descricao As String
                descricao = conteudo_linha(TextBox1, indice + 1)

                ' remove código FIPE inicial, ex: "001367-6"
                descricao = System.Text.RegularExpressions.Regex.Replace(descricao, "^\s*[0-9]+(-[0-9]+)?[\s\-]*", "").Trim()
                ' The pattern removes only the leading code, with or without its check-digit hyphen,
                ' and the spaces and hyphens after it. A model whose name itself begins with digits
                ' keeps them: "001367-6 500 X" becomes "500 X".
                stImporta.descricaoseguro = UCase(descricao)
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Bradesco layout where the name and "CPF" share one line. Unlike the Porto methods, it sets
    ''' no versao.
    ''' </summary>
    Public Function importar_auto_bradesco()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"

            Dim indice As Integer
            indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Nome:")
            ' "Nom e:" is tried when "Nome:" gives index 0. The name is the text between whichever
            ' label matched and "CPF" on that same line.
            If indice = 0 Then
                indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Nom e:")
                stImporta.nomecliente = (UCase(RotinasImportacao.conteudo_linha_entretexto(TextBox1.Lines(indice), "Nom e:", "CPF")))
            Else
                stImporta.nomecliente = (UCase(RotinasImportacao.conteudo_linha_entretexto(TextBox1.Lines(indice), "Nome:", "CPF")))
            End If

            ' The person type is looked for first on the name line, then on the "Tipo Pessoa:"
            ' line, and otherwise defaults to F. indice is reused, so after the fallback it points
            ' at the "Tipo Pessoa:" line.
            If verificar_texto_existe(TextBox1, "Física", indice) = True Then
                stImporta.pessoa = "F"
            Else
                If verificar_texto_existe(TextBox1, "Jurídica", indice) = True Then
                    stImporta.pessoa = "J"
                Else
                    indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo Pessoa:")

                    If verificar_texto_existe(TextBox1, "Física", indice) = True Then
                        stImporta.pessoa = "F"
                    Else
                        If verificar_texto_existe(TextBox1, "Jurídica", indice) = True Then
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If

                    End If
                End If
            End If

            indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo Veículo:")
            ' The model is the text between "Tipo Veículo:" and "Ano Fab" on the header line.
            If indice <> 0 Then
                stImporta.descricaoseguro = (UCase(RotinasImportacao.conteudo_linha_entretexto(TextBox1.Lines(indice), "Tipo Veículo:", "Ano Fab")))
                Dim marca As String
                marca = my_trim(RotinasImportacao.conteudo_linha(TextBox1, (indice + 1)))
                ' "Marca:" is six characters long, so only a next line that starts with that label
                ' adds the brand. For example, "Marca: XYZ Chassi: ..." puts "XYZ " in front of
                ' the model.
                If Mid(marca, 1, 6) = "Marca:" Then
                    marca = my_trim(RotinasImportacao.conteudo_linha_entretexto(marca, "Marca:", "Chassi:"))
                    stImporta.descricaoseguro = (UCase(marca + " " + stImporta.descricaoseguro))
                End If
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Bradesco web layout, read in one of two shapes. The document number's length decides the
    ''' person type.
    ''' </summary>
    Public Function importar_auto_bradesco_web()
        Try

            Dim indice As Integer, linha As String = ""
            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"

            '---------------------------------------------------------------------------------
            indice = verifica_linha_texto(TextBox1, "Natureza Doc.:")
            ' When "Natureza Doc.:" is found, the name is read three lines above it, after
            ' "Nome:". The CPF/CNPJ is read from the line just above it.
            If indice <> 0 Then

                linha = conteudo_linha(TextBox1, (indice - 3))
                linha = my_trim(conteudo_linha_apostexto(linha, "Nome:"))
                stImporta.nomecliente = (UCase(linha))

                linha = conteudo_linha(TextBox1, (indice - 1))
                If verificar_texto_existe_string(linha, "CPF/CNPJ:") = True Then
                    linha = conteudo_linha_apostexto(linha, "CPF/CNPJ:")
                    linha = Trim(linha)
                    ' Fourteen characters is the length of a formatted CPF such as
                    ' "000.000.000-00". Any other length, including a CPF written with bare
                    ' digits, is stored as J.
                    If Len(linha) = 14 Then
                        stImporta.pessoa = "F"
                        stImporta.cpfcnpj = linha
                    Else
                        stImporta.pessoa = "J"
                        stImporta.cpfcnpj = linha
                    End If

                End If


            Else
                ' Other shape: the second "Nome:" is used, searched from the line after the first
                ' one. Within that line, the name ends at "CPF/CNPJ:" if that label is present.
                indice = verifica_linha_texto(TextBox1, "Nome:")
                If indice <> 0 Then
                    indice = verifica_linha_texto_apartirdalinha(TextBox1, "Nome:", indice + 1)
                    If indice <> 0 Then
                        linha = conteudo_linha(TextBox1, indice)
                        If verificar_texto_existe_string(linha, "CPF/CNPJ:") Then
                            linha = conteudo_linha_entretexto(TextBox1.Lines(indice), "Nome:", "CPF/CNPJ:")
                        Else
                            linha = conteudo_linha_apostexto(linha, "Nome:")
                        End If

                    End If

                    ' If no second "Nome:" is found, linha still holds its initial empty string,
                    ' because nothing in this branch has assigned it yet. The name is then empty.
                    stImporta.nomecliente = (UCase(linha))

                    ' The CPF/CNPJ search starts at the name line, so a label on that same line is
                    ' included. The 14-character rule then decides F or J.
                    indice = verifica_linha_texto_apartirdalinha(TextBox1, "CPF/CNPJ:", indice)
                    If indice <> 0 Then
                        linha = conteudo_linha(TextBox1, indice)
                        linha = conteudo_linha_apostexto(linha, "CPF/CNPJ:")
                        linha = Trim(linha)
                        If Len(linha) = 14 Then
                            stImporta.pessoa = "F"
                            stImporta.cpfcnpj = linha
                        Else
                            stImporta.pessoa = "J"
                            stImporta.cpfcnpj = linha
                        End If

                    End If

                End If

            End If

            '-------------------------------------------------------------------------------

            indice = verifica_linha_texto_2(TextBox1, "Nº Eixos:", "No Eixos:")
            ' The anchor is either spelling of the axle-count label. The description is the line
            ' two lines above it.
            If indice <> 0 Then

                linha = conteudo_linha(TextBox1, (indice - 2))
                stImporta.descricaoseguro = UCase(linha)

                ' "Tipo Veículo:" is only looked up once the axle label has been found. The
                ' trimmed line below it is placed in front of the description.
                indice = verifica_linha_texto(TextBox1, "Tipo Veículo:")

                If indice <> 0 Then
                    linha = conteudo_linha(TextBox1, indice + 1)
                    linha = UCase(my_trim(linha))
                    stImporta.descricaoseguro = linha + " " + stImporta.descricaoseguro
                End If

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Bradesco endorsement layout. The name comes from one of two anchors, and the model and brand
    ''' are cut from the whole text.
    ''' </summary>
    Public Function importar_auto_bradesco_endosso()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"

            Dim indice As Integer
            indice = RotinasImportacao.verifica_linha_texto(TextBox1, "CHAVE SEGURADO")
            ' With "CHAVE SEGURADO", bloco_da_linha takes block 4 of the next line. The name is
            ' what follows that block, limited by conteudo_linha_enquanto_cadeia to the listed
            ' capitals, accented capitals and space.
            If indice <> 0 Then
                Dim deletar As String
                deletar = RotinasImportacao.bloco_da_linha(TextBox1.Lines(indice + 1), 4)
                deletar = my_trim(deletar)
                Dim linha As String
                linha = conteudo_linha_apostexto(TextBox1.Lines(indice + 1), deletar)
                linha = RotinasImportacao.conteudo_linha_enquanto_cadeia(linha, "ABCDEFGHIJKLMNOPQRSTUVXZWYÁÀÂÃÉÊÍÓÔÕÚÜÇ ")
                linha = my_trim(linha)
                stImporta.nomecliente = (UCase(linha))
            Else
                indice = RotinasImportacao.verifica_linha_texto(TextBox1, "DADOS DO PROPONENTE")
                ' The fallback reads the line after "DADOS DO PROPONENTE" and takes the text
                ' between "Nome:" and "CPF/CNPJ".
                If indice <> 0 Then
                    Dim linha As String
                    linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, indice + 1))
                    linha = RotinasImportacao.conteudo_linha_entretexto(linha, "Nome:", "CPF/CNPJ")
                    linha = my_trim(linha)
                    stImporta.nomecliente = (UCase(linha))
                End If
            End If

            ' The person type is always F in this layout, and no CPF/CNPJ is read.
            stImporta.pessoa = "F"
            indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo Veículo:")
            If indice <> 0 Then
                Dim texto As String
                ' Both extractions search TextBox1.Text as a whole, so labels on different lines
                ' can still bound the values. tira_enter is applied to each result before they are
                ' joined.
                texto = TextBox1.Text
                Dim modelo As String
                modelo = RotinasImportacao.conteudo_linha_entretexto(texto, "Tipo Veículo:", "Ano Fab.:")
                Dim marca As String
                marca = RotinasImportacao.conteudo_linha_entretexto(texto, "Marca:", "Chassi:")
                modelo = RotinasImportacao.tira_enter(modelo, False)
                marca = RotinasImportacao.tira_enter(marca, False)
                ' An empty brand leaves the model on its own. Otherwise the brand is placed in
                ' front of the model.
                If marca <> "" Then
                    modelo = marca + " " + modelo
                    modelo = (Trim(modelo))
                End If

                modelo = UCase(modelo)

                stImporta.descricaoseguro = modelo

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Bradesco 2018 layout. Client data sits at fixed offsets below "Bônus: Sinistro".
    ''' </summary>
    Public Function importar_auto_bradesco_2018()
        Try
            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"

            ' cpfcnpj is cleared first, so it stays empty when the document length does not match
            ' the person type.
            stImporta.cpfcnpj = ""

            Dim indice As Integer
            Dim linha As String
            indice = verifica_linha_texto(TextBox1, "Bônus: Sinistro")
            ' The offsets from the anchor are: name at +1, document at +2, type at +3.
            If indice <> 0 Then
                linha = conteudo_linha(TextBox1, indice + 1)
                linha = Trim(linha)
                stImporta.nomecliente = UCase(linha)

                linha = conteudo_linha(TextBox1, indice + 3)
                linha = Trim(linha)
                ' Only the first character of the type line is tested. "F" gives F; anything else,
                ' including an empty line, gives J.
                If Mid(linha, 1, 1) = "F" Then
                    stImporta.pessoa = "F"
                    linha = conteudo_linha(TextBox1, indice + 2)
                    linha = Trim(linha)
                    If Len(linha) = 14 Then
                        stImporta.cpfcnpj = linha
                    End If
                Else
                    stImporta.pessoa = "J"
                    linha = conteudo_linha(TextBox1, indice + 2)
                    linha = Trim(linha)
                    ' Eighteen characters is the length of a formatted CNPJ such as
                    ' "00.000.000/0000-00".
                    If Len(linha) = 18 Then
                        stImporta.cpfcnpj = linha
                    End If
                End If


            End If
            indice = verifica_linha_texto(TextBox1, "Itens Veículo:")

            ' "Tipo Semi-Reb" is the fallback anchor when "Itens Veículo:" gives index 0.
            If indice = 0 Then
                indice = verifica_linha_texto(TextBox1, "Tipo Semi-Reb")
            End If

            If indice <> 0 Then
                Dim fator As Integer = 0
                linha = conteudo_linha(TextBox1, indice + 1)
                linha = Trim(linha)
                linha = UCase(linha)
                If Mid(linha, 1, 10) = "CARROCERIA" Then
                    fator = 1
                End If

                linha = conteudo_linha(TextBox1, indice + 1 + fator)
                linha = Trim(UCase(linha))

                Dim linha2 As String
                linha2 = conteudo_linha(TextBox1, indice + 2 + fator)
                linha2 = Trim(UCase(linha2))
                ' The second line read is placed before the first in the description.
                stImporta.descricaoseguro = linha2 + " " + linha
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Bradesco endorsement SET2018 layout. The name and document share the "Proponente:" line.
    ''' </summary>
    Public Function importar_auto_bradesco_endosso_SET2018()
        Try

            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"
            stImporta.versao = "SET2018"

            Dim indice As Integer
            Dim linha As String
            linha = my_trim(conteudo_linha(TextBox1, 0))
            If verificar_texto_existe_string(linha, "Proponente:") = False Then
                indice = verifica_linha_texto(TextBox1, "Proponente:")
                If indice <> 0 Then
                    linha = my_trim(conteudo_linha(TextBox1, indice))
                Else
                    linha = ""
                End If

            End If

            If linha <> "" Then
                linha = my_trim(conteudo_linha(TextBox1, indice))
                linha = Trim(conteudo_linha_apostexto(linha, "Proponente:"))
                Dim linha2 As String
                linha2 = ultimo_bloco(linha)
                linha2 = Trim(linha2)
                ' The last block is the document. Fourteen characters (a formatted CPF) gives F,
                ' anything else J. The block is then removed so that only the name remains.
                If Len(linha2) = 14 Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If
                linha = tirar_ultimo_bloco(linha)
                linha = Trim(linha)
                stImporta.nomecliente = UCase(linha)
            End If

            indice = verifica_linha_texto(TextBox1, "Descrição Modelo Veiculo:")
            If indice <> 0 Then
                linha = my_trim(conteudo_linha(TextBox1, indice))
                ' The text after "Veiculo:" is taken twice, each time followed by a trim.
                linha = Trim(conteudo_linha_apostexto(linha, "Veiculo:"))
                linha = Trim(conteudo_linha_apostexto(linha, "Veiculo:"))
                linha = UCase(linha)
                stImporta.descricaoseguro = linha
            Else
                ' The fallback reads the tenth line after "DADOS GERAIS" and keeps the text after
                ' "-". This branch does not upper-case the result.
                indice = verifica_linha_texto(TextBox1, "DADOS GERAIS")
                If indice <> 0 Then
                    linha = my_trim(conteudo_linha(TextBox1, (indice + 10)))
                    linha = conteudo_linha_apostexto(linha, "-")
                    linha = Trim(linha)
                    stImporta.descricaoseguro = linha
                Else
                    ' This fixed text is stored when neither vehicle anchor exists, so the
                    ' description is never left as it was.
                    stImporta.descricaoseguro = "NÃO ENCONTRADO"
                End If
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Azul Seguros record read from a layout shaped like Porto's. The client block is under
    ''' "PROPONENTE", and the FIPE header is handled the same way.
    ''' </summary>
    Public Function importar_auto_azul_kitporto()
        Try

            Dim indice As Integer
            stImporta.ramo = "AUTOMÓVEL"

            stImporta.susepseguradora = "05355"

            stImporta.versao = "WINDOWS"
            stImporta.seguradora = "AZUL SEGUROS"

            indice = RotinasImportacao.verifica_linha_texto(TextBox1, "PROPONENTE")
            If indice <> 0 Then
                Dim texto As String
                texto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, (indice + 1)))
                ' The client is read only when the line after "PROPONENTE" is exactly "Nome" after
                ' my_trim. Otherwise nomecliente and pessoa keep their earlier values. The name is
                ' not upper-cased in this method.
                If texto = "Nome" Then
                    If verificar_texto_existe(TextBox1, "Jurídica", (indice + 2)) = True Then
                        stImporta.pessoa = "J"
                        texto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, (indice + 2)))
                        texto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_antestexto(texto, "Jurídica", True))
                        stImporta.nomecliente = (texto)
                    Else
                        texto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, (indice + 2)))
                        stImporta.nomecliente = (texto)
                        ' Without "Jurídica" on the name line, the type comes from the line just
                        ' above the "Pessoa" line. If no "Pessoa" line is found, pessoa is left
                        ' unset.
                        indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Pessoa")
                        If indice <> 0 Then
                            texto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, (indice - 1)))
                            If verificar_texto_existe_string(texto, "Jurídica") Then
                                stImporta.pessoa = "J"
                            Else
                                stImporta.pessoa = "F"
                            End If

                        End If
                    End If
                End If


            End If

            indice = RotinasImportacao.verifica_linha_texto(TextBox1, "Código FIPE Veículo")
            ' Same FIPE rule as the Porto layout: a numeric line after the header pushes the
            ' description one line down. An index of 0 is taken as not found.
            If indice <> 0 Then
                If IsNumeric(conteudo_linha(TextBox1, (indice + 1))) = True Then
                    stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(indice + 2)))
                Else
                    stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(indice + 1)))
                End If
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function


End Class
