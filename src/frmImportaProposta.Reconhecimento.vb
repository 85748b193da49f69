' Works out which insurer and layout a pasted proposal text comes from, then hands it to the
' matching import routine. It does this by testing marker strings in TextBox1, such as
' registration numbers, titles and product names. A single Select Case True tries the markers in a
' fixed order, so a document that carries markers for several layouts goes to whichever Case is
' listed first. Before or after the import call, each branch records what it found in the shared
' stImporta fields tipoproposta and versao. Documents that are not recognised, or endorsements of
' an unsupported kind, are rejected with a message and a False result.
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits XtraForm

    ''' <summary>
    ''' Returns False only from the explicit rejection branches. Any other path returns True,
    ''' including a Case whose inner title check fails so that no routine runs, and an exception
    ''' that was reported by the Catch block.
    ''' </summary>
    Function carrega_proposta() As Boolean
        ' Holds a line index found by verifica_linha_texto. The code treats zero as "not found"
        ' and reads the line after a header as indice + 1.
        Dim indice As Integer
        Dim linha As String

        Try

            ' Snapshot of the text taken before detection starts. Several rejection paths write it
            ' back to stImporta.texto and TextBox1.Text, so the box shows the document exactly as
            ' it was loaded.
            Dim auxOriginal As String = stImporta.texto

            ' Each Case expression is compared with True and the first match wins, so moving a
            ' Case changes which layout claims a document. VB's And and Or do not short-circuit,
            ' so every lookup in a Case expression runs even when an earlier one already fails.
            Select Case True

                ' Matches on the partial registration number anywhere, plus a mixed-case title at
                ' position 0. It sits ahead of the other Cases that test the same number, so this
                ' layout is claimed before them.
                Case verifica_linha_texto(TextBox1, "61.198.164") <> 0 And verificar_texto_existe(TextBox1, "Proposta de Seguro Auto", 0)
                    importar_auto_porto_2026()

                ' Both markers must be at position 2. If the title at position 0 is missing, this
                ' Case still matches and blocks the later Cases, but no import runs and the
                ' function returns True.
                Case verificar_texto_existe(TextBox1, "61.198.164.0001/60", 2) And verificar_texto_existe(TextBox1, "5886", 2)
                    If verificar_texto_existe(TextBox1, "PROPOSTA DE SEGUROS AUTOMÓVEL", 0) Then
                        importar_auto_porto_2021()
                    End If

                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTOMÓVEL", 0) And verificar_texto_existe(TextBox1, "61.198.164/0001-60", 1)
                    importar_auto_porto()

                ' Calls the same routine as the previous Case. This one accepts the registration
                ' number on any line instead of only at position 1.
                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTOMÓVEL", 0) And verifica_linha_texto(TextBox1, "61.198.164/0001-60") <> 0

                    importar_auto_porto()

                ' Excludes documents with the other registration number at positions 1 to 4. Those
                ' documents fall through to the web Case further down that tests exactly those
                ' positions.
                Case verifica_linha_texto(TextBox1, "61.198.164/0001-60") <> 0 And Not (verificar_texto_existe(TextBox1, "033.448.150/0001", 1) Or verificar_texto_existe(TextBox1, "033.448.150/0001", 2) Or verificar_texto_existe(TextBox1, "033.448.150/0001", 3) Or verificar_texto_existe(TextBox1, "033.448.150/0001", 4))

                    If verificar_texto_existe(TextBox1, "AZUL", 1) Then
                        importar_auto_azul_2021()
                    Else
                        ' The line index is used as a condition here, so any non-zero index counts
                        ' as found.
                        If verifica_linha_texto(TextBox1, "PROPOSTA DE SEGUROS E AUTOMOVEL") Then
                            importar_auto_porto_web()
                        End If
                    End If
                ' The registration number is accepted at position 8 or 5, and the title at
                ' position 3. Version and type are recorded after the import routine returns.
                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTOMÓVEL", 3) And (verificar_texto_existe(TextBox1, "92.682.038/0001", 8) Or verificar_texto_existe(TextBox1, "92.682.038/0001", 5))
                    importar_auto_bradesco_2018()
                    stImporta.versao = "2018"
                    stImporta.tipoproposta = "NR"
                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTO", 0) And verificar_texto_existe(TextBox1, "92.682.038/0001", 3)
                    ' The trimmed third line (index 2) tells the two layouts apart. If it is
                    ' exactly "Usuário:", the web routine runs and versao is "WEB". Any other
                    ' content selects the kit routine and versao "KIT".
                    linha = conteudo_linha(TextBox1, 2)
                    linha = Trim(linha)
                    If linha = "Usuário:" Then
                        importar_auto_bradesco_web()
                        stImporta.versao = "WEB"
                    Else
                        importar_auto_bradesco()
                        stImporta.versao = "KIT"
                    End If
                    stImporta.tipoproposta = "NR"

                ' An endorsement is accepted only when one of the two spellings of the
                ' vehicle-substitution code appears. Otherwise the user is told and False is
                ' returned, without restoring auxOriginal.
                Case verifica_linha_texto(TextBox1, "92.682.038/0001") <> 0 And verifica_linha_texto(TextBox1, "ENDOSSO DE SEGURO DE AUTOMÓVEL") <> 0
                    If verifica_linha_texto(TextBox1, "101. SUBSTITUICAO DE VEICULOS") = 0 And verifica_linha_texto(TextBox1, "101-Substituicao de veiculos") = 0 Then
                        mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                        Return False
                    End If
                    importar_auto_bradesco_endosso()
                    stImporta.tipoproposta = "E"

                ' Catches endorsement documents whose title is at position 0 and that also contain
                ' a vehicle line. The same substitution rule as the previous Case applies.
                Case (verificar_texto_existe(TextBox1, "PROPOSTA DE ENDOSSO", 0) Or verificar_texto_existe(TextBox1, "ENDOSSO DE SEGURO", 0)) And verifica_linha_texto(TextBox1, "92.682.038/0001") <> 0 And verifica_linha_texto(TextBox1, "VEÍCULO:") <> 0
                    If verifica_linha_texto(TextBox1, "101. SUBSTITUICAO DE VEICULOS") = 0 And verifica_linha_texto(TextBox1, "101-Substituicao de veiculos") = 0 Then
                        mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                        Return False
                    End If
                    importar_auto_bradesco_endosso()
                    stImporta.tipoproposta = "E"

                ' Title at position 5 or 6. Besides the two "101" spellings, this layout also
                ' accepts the "801" substitution code, and all accepted variants go to the same
                ' routine.
                Case (verificar_texto_existe(TextBox1, "PROPOSTA DE ENDOSSO", 5) Or verificar_texto_existe(TextBox1, "PROPOSTA DE ENDOSSO", 6)) And verifica_linha_texto(TextBox1, "92.682.038/0001") <> 0
                    If verifica_linha_texto(TextBox1, "101. SUBSTITUICAO DE VEICULOS") <> 0 Or verifica_linha_texto(TextBox1, "101-Substituicao de veiculos") <> 0 Then
                        importar_auto_bradesco_endosso_SET2018()
                        stImporta.tipoproposta = "E"
                    Else
                        If verifica_linha_texto(TextBox1, "801. SUBSTITUICAO DE VEICULO") Then
                            importar_auto_bradesco_endosso_SET2018()
                            stImporta.tipoproposta = "E"
                        Else
                            mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                            Return False
                        End If
                    End If

                ' Two markers at position 2 pick this layout ahead of the broader Case below,
                ' which tests the same number only at positions 0 and 1.
                Case verificar_texto_existe(TextBox1, "33.448.150/0001", 2) And verificar_texto_existe(TextBox1, "05355", 2)
                    If verificar_texto_existe(TextBox1, "PROPOSTA DE SEGUROS AUTOMÓVEL", 0) Then
                        importar_auto_azul_2021()
                    End If

                Case verificar_texto_existe(TextBox1, "33.448.150/0001", 0) Or verificar_texto_existe(TextBox1, "33.448.150/0001", 1)
                    ' Looks for either product header. If neither is found, the text is restored
                    ' and the document is rejected, because the header line is needed to decide
                    ' the layout.
                    indice = verifica_linha_texto(TextBox1, "Azul Seguro Auto")
                    If indice = 0 Then
                        indice = verifica_linha_texto(TextBox1, "Azul Veículo")
                        If indice = 0 Then
                            stImporta.texto = auxOriginal
                            TextBox1.Text = stImporta.texto
                            mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                            Return False
                        End If
                    End If
                    linha = my_trim(conteudo_linha(TextBox1, indice + 1))
                    If linha = "VIGÊNCIA" Then
                        importar_auto_azul_kitporto()
                        stImporta.tipoproposta = "N"
                    Else
                        importar_auto_azul_kitazul()
                    End If
                ' Positions 3 and 4 are the ones excluded from the earlier Case that tested the
                ' other registration number. As a result, these documents reach this branch
                ' instead.
                Case verificar_texto_existe(TextBox1, "033.448.150/0001", 3) Or verificar_texto_existe(TextBox1, "033.448.150/0001", 4)
                    If verificar_texto_existe(TextBox1, "PROPOSTA DE SEGUROS E AUTOMOVEL", 0) Then
                        importar_auto_azul_web()
                    End If

                Case verifica_linha_texto(TextBox1, "61.074.175/0001-38")
                    ' Type and version are cleared first, so values left over from an earlier
                    ' import cannot get past the empty-type check that ends this branch.
                    Dim Mapfre_rotina_2021 As Boolean = False
                    stImporta.tipoproposta = ""
                    stImporta.versao = ""

                    linha = conteudo_linha(TextBox1, 0)


                    ' The newer layout is recognised by its title in either capitalisation on any
                    ' line. Failing that, both capitalisations are checked within the first line
                    ' alone.
                    If verifica_linha_texto(TextBox1, "Proposta de Seguro MAPFRE Auto") <> 0 Or verifica_linha_texto(TextBox1, "PROPOSTA DE SEGURO MAPFRE AUTO") <> 0 Then
                        Mapfre_rotina_2021 = True
                    Else
                        If verificar_texto_existe_string_2(linha, "Proposta de Seguro MAPFRE Auto", "PROPOSTA DE SEGURO MAPFRE AUTO") Then
                            Mapfre_rotina_2021 = True
                        End If
                    End If

                    If Mapfre_rotina_2021 Then
                        stImporta.tipoproposta = "NR"
                        stImporta.versao = "2021"
                    Else
                        ' The older layout has four possible headers, tried in turn. For each
                        ' header, "ENDOSSO" on the header's own line marks an endorsement, and the
                        ' type becomes "E" only when the following line (or elsewhere, depending
                        ' on the variant) names a vehicle substitution.
                        indice = verifica_linha_texto(TextBox1, "Proposta de Seguro Automais")
                        If indice <> 0 Then
                            ' Passes the header's index, so the "ENDOSSO" check looks only at the
                            ' header line.
                            If Not verificar_texto_existe(TextBox1, "ENDOSSO", indice) Then
                                stImporta.tipoproposta = "NR"
                            Else

                                ' Tries an exact match on the trimmed next line first. It then
                                ' falls back to the phrase appearing on any line.
                                linha = my_trim(conteudo_linha(TextBox1, indice + 1))

                                If linha = "Substituição de Veículo" Then
                                    stImporta.tipoproposta = "E"
                                Else
                                    If verifica_linha_texto(TextBox1, "Substituição de Veículo") Then
                                        stImporta.tipoproposta = "E"
                                    End If
                                End If

                            End If
                        Else
                            ' In this variant the type is set only through the endorsement path. A
                            ' header without "ENDOSSO" leaves tipoproposta empty, which the check
                            ' after the chain rejects.
                            indice = verifica_linha_texto(TextBox1, "PROPOSTA DE SEGURO AUTOMAIS")
                            If indice <> 0 Then
                                If verificar_texto_existe(TextBox1, "ENDOSSO", indice) Then

                                    linha = my_trim(conteudo_linha(TextBox1, indice + 1))

                                    If linha = "Substituição de Veículo" Then
                                        stImporta.tipoproposta = "E"
                                    Else

                                        ' The fallback here searches only within the next line's
                                        ' text, not the whole document.
                                        If verificar_texto_existe_string(linha, "Substituição de Veículo") Then
                                            stImporta.tipoproposta = "E"

                                        End If

                                    End If

                                End If
                            Else

                                indice = verifica_linha_texto(TextBox1, "Proposta de Seguro AutoMais Caminhão")
                                If indice <> 0 Then
                                    If Not verificar_texto_existe(TextBox1, "ENDOSSO", indice) Then
                                        stImporta.tipoproposta = "NR"
                                    Else

                                        linha = my_trim(conteudo_linha(TextBox1, indice + 1))

                                        If linha = "Substituição de Veículo" Then
                                            stImporta.tipoproposta = "E"
                                        End If

                                    End If
                                Else
                                    indice = verifica_linha_texto(TextBox1, "Proposta de Seguro AutoMais Táxi")
                                    If indice <> 0 Then
                                        If Not verificar_texto_existe(TextBox1, "ENDOSSO", indice) Then
                                            stImporta.tipoproposta = "NR"
                                        Else


                                            linha = my_trim(conteudo_linha(TextBox1, indice + 1))
                                            If linha = "Substituição de Veículo" Then
                                                stImporta.tipoproposta = "E"
                                            End If

                                        End If
                                    End If

                                End If

                            End If

                        End If


                    End If

                    ' An empty type means no header variant matched, or an endorsement was not a
                    ' substitution. In that case the text is restored and the document is
                    ' rejected. Otherwise versao "2021" chooses between the two routines.
                    If stImporta.tipoproposta <> "" Then
                        If stImporta.versao = "2021" Then
                            importar_auto_mapfre_2021()
                        Else
                            importar_auto_mapfre()
                        End If
                    Else
                        stImporta.texto = auxOriginal
                        TextBox1.Text = stImporta.texto
                        mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                        Return False
                    End If

                Case verificar_texto_existe(TextBox1, "HDI SEGUROS S.A.", 0)
                    importar_auto_hdi()

                ' In these SulAmérica-style Cases, tipoproposta is set before the shared routine
                ' is called, so the routine runs with the type already in place. Only the title
                ' found at position 1 sets it to "NR" or "E".
                Case verificar_texto_existe(TextBox1, "PROPOSTA SULAMÉRICA AUTO", 1)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_2018()

                Case verificar_texto_existe(TextBox1, "PROPOSTA SULAMÉRICA ROUBO", 1)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_2018()

                Case verificar_texto_existe(TextBox1, "PROPOSTA SULAMÉRICA MULHER", 1)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_2018()

                Case verificar_texto_existe(TextBox1, "ENDOSSO SULAMÉRICA AUTO", 1)
                    stImporta.tipoproposta = "E"
                    importar_auto_sulamerica_2018()

                Case verificar_texto_existe(TextBox1, "PROPOSTA SULAMÉRICA TÁXI", 1)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_2018()

                Case verificar_texto_existe(TextBox1, "ENDOSSO SULAMÉRICA TÁXI", 1)
                    stImporta.tipoproposta = "E"
                    importar_auto_sulamerica_2018()

                ' These two titles at position 0 select the older routine. The endorsement title
                ' is accepted only when a substitution line exists. Otherwise nothing is imported,
                ' yet the function returns True.
                Case verificar_texto_existe(TextBox1, "Proposta SulAmérica Auto - Cotador Auto Web", 0)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_2017()

                Case verificar_texto_existe(TextBox1, "Pedido de Endosso - Cotador Auto Web", 0)
                    If verifica_linha_texto(TextBox1, "Substituição") Then
                        stImporta.tipoproposta = "E"
                        importar_auto_sulamerica_2017()
                    End If

                ' The lower-case marker is tested before the mixed-case titles that follow. The
                ' order of these Cases therefore decides which of the two routines handles a
                ' document containing both.
                Case verificar_texto_existe(TextBox1, "sulamérica auto", 0)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica()
                Case verificar_texto_existe(TextBox1, "Proposta SulAmérica Auto", 0)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_novo()
                Case verifica_linha_texto(TextBox1, "Proposta SulAmérica Auto")
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_novo()

                Case verifica_linha_texto(TextBox1, "Pedido de Endosso SulAmérica Auto")
                    If verifica_linha_texto(TextBox1, "Substituição") Then
                        stImporta.tipoproposta = "E"
                        importar_auto_sulamerica_novo()
                    End If

                ' The broadest marker of this group comes last. Here only endorsements are
                ' accepted, and only when they are a substitution, while every other document is
                ' restored and rejected.
                Case verificar_texto_existe(TextBox1, "SulAmérica Auto", 0)
                    If verificar_texto_existe(TextBox1, "Pedido de Endosso de Seguro", 1) Then
                        If verifica_linha_texto(TextBox1, "Substituição") Then
                            stImporta.tipoproposta = "E"
                            importar_auto_sulamerica()
                        Else
                            stImporta.texto = auxOriginal
                            TextBox1.Text = stImporta.texto
                            mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                            Return False
                        End If
                    Else
                        If verificar_texto_existe(TextBox1, "Pedido de Endosso", 0) Then
                            stImporta.tipoproposta = "E"
                            importar_auto_sulamerica_novo()
                        Else
                            stImporta.texto = auxOriginal
                            TextBox1.Text = stImporta.texto
                            mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                            Return False
                        End If
                    End If

                ' The product names or the clause sentence on any line select this routine. versao
                ' records whether the affinity product name is present.
                Case verifica_linha_texto(TextBox1, "YELUM AUTO") <> 0 Or verifica_linha_texto(TextBox1, "ALIRO SEGURO AUTO") <> 0 Or verifica_linha_texto(TextBox1, "Liberty Auto Perfil") <> 0 Or verifica_linha_texto(TextBox1, "Liberty Affinity Auto Perfil") <> 0 Or verifica_linha_texto(TextBox1, "LIBERTY AUTO CONSCIENTE") <> 0 Or verifica_linha_texto(TextBox1, "Liberty . Auto Perfil") <> 0 Or verifica_linha_texto(TextBox1, "independentemente da oferta de garantia ou cobertura") <> 0
                    If verifica_linha_texto(TextBox1, "Liberty Affinity Auto Perfil") Then
                        stImporta.versao = "Affinity"
                    Else
                        stImporta.versao = "Normal"
                    End If
                    ' A document with an endorsement section must name a vehicle substitution or
                    ' an item change, or it is rejected. Without that section it is treated as
                    ' "NR".
                    If verifica_linha_texto(TextBox1, "DADOS DO ENDOSSO") Then
                        If verifica_linha_texto_2(TextBox1, "Substituição de veículo", "Alteração de item") Then
                            stImporta.tipoproposta = "E"
                        Else
                            stImporta.texto = auxOriginal
                            TextBox1.Text = stImporta.texto
                            mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                            Return False
                        End If
                    Else
                        stImporta.tipoproposta = "NR"
                    End If
                    importar_auto_liberty()

                ' This exact licensing sentence is tested before the broad brand-name Case below,
                ' which would otherwise also match these web documents.
                Case verifica_linha_texto(TextBox1, "Itaú Seguro Auto é uma marca licenciada para uso da Porto Seguro")
                    importar_auto_itau_web()
                    stImporta.versao = "WEB"

                ' The brand name may appear in four spellings at position 0 or 1. The spelling
                ' seen decides whether later phrases are searched with or without accents.
                Case verificar_texto_existe(TextBox1, "ITAU", 0) Or verificar_texto_existe(TextBox1, "ITAÚ", 0) Or verificar_texto_existe(TextBox1, "Itau", 0) Or verificar_texto_existe(TextBox1, "Itaú", 0) Or verificar_texto_existe(TextBox1, "ITAU", 1) Or verificar_texto_existe(TextBox1, "ITAÚ", 1) Or verificar_texto_existe(TextBox1, "Itau", 1) Or verificar_texto_existe(TextBox1, "Itaú", 1)
                    If verificar_texto_existe(TextBox1, "ITAÚ", 0) Or verificar_texto_existe(TextBox1, "Itaú", 0) Or verificar_texto_existe(TextBox1, "ITAÚ", 1) Or verificar_texto_existe(TextBox1, "Itaú", 1) Then
                        stImporta.versao = "COMACENTO"
                    Else
                        stImporta.versao = "SEMACENTO"
                    End If
                    ' IIf picks the substitution phrase in the same accent style as the brand
                    ' name. For example, an unaccented document searches for "Substituicao do
                    ' veiculo".
                    If verifica_linha_texto(TextBox1, IIf(stImporta.versao = "COMACENTO", "Substituição do veículo", "Substituicao do veiculo")) Then
                        stImporta.tipoproposta = "E"
                    Else
                        ' A document that is not a substitution is accepted as "NR" only when
                        ' "Comprovante do Cliente" appears somewhere in positions 1 to 6.
                        ' Otherwise it is rejected.
                        If verificar_texto_existe(TextBox1, "Comprovante do Cliente", 1) Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 2) Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 3) Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 4) Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 5) Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 6) Then
                            stImporta.tipoproposta = "NR"
                        Else
                            stImporta.texto = auxOriginal
                            TextBox1.Text = stImporta.texto
                            mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                            Return False
                        End If
                    End If
                    importar_auto_itau()

                ' The web address is searched at positions 4 to 6. The version is recorded after
                ' the import.
                Case verificar_texto_existe(TextBox1, "Auto em allianz.com.br", 4) Or verificar_texto_existe(TextBox1, "Auto em allianz.com.br", 5) Or verificar_texto_existe(TextBox1, "Auto em allianz.com.br", 6)
                    importar_auto_allianz_2023()
                    stImporta.versao = "2023"

                ' Requires both words, at positions 1 and 2 respectively.
                Case verificar_texto_existe(TextBox1, "ALLIANZ", 1) And verificar_texto_existe(TextBox1, "AUTO", 2)
                    importar_auto_allianz_2019()
                    stImporta.versao = "2019"

                ' A comma-separated Case list matches when any of its expressions equals True.
                ' Here that is the registration number at position 3 or 4, while positions 1 and 2
                ' lead to the older routine further down.
                Case verificar_texto_existe(TextBox1, "33.164.021/0001-00", 3), verificar_texto_existe(TextBox1, "33.164.021/0001-00", 4)
                    stImporta.tipoproposta = "NR"
                    importar_auto_tokio_Julho2016()
                    stImporta.versao = "2016"

                Case verificar_texto_existe(TextBox1, "Proposta Tokio Marine", 0) Or verificar_texto_existe(TextBox1, "Proposta Tokio Marine", 1)
                    stImporta.tipoproposta = "NR"
                    ' Records the truck flag before the import runs, based on "Caminhão" at
                    ' position 0 or 1.
                    If verificar_texto_existe(TextBox1, "Caminhão", 0) Or verificar_texto_existe(TextBox1, "Caminhão", 1) Then
                        stImporta.tokiocaminhao = "S"
                    Else
                        stImporta.tokiocaminhao = "N"
                    End If
                    importar_auto_tokio_2021()
                    stImporta.versao = "2021"

                Case verificar_texto_existe(TextBox1, "Proposta de Endosso de Substituição Tokio Marine", 0) Or verificar_texto_existe(TextBox1, "Proposta de Endosso de Substituição Tokio Marine", 1)
                    stImporta.tipoproposta = "E"
                    importar_auto_tokio_2021()
                    stImporta.versao = "2021"

                Case verificar_texto_existe(TextBox1, "33.164.021/0001-00", 1), verificar_texto_existe(TextBox1, "33.164.021/0001-00", 2)
                    stImporta.tipoproposta = "NR"
                    importar_auto_tokio()
                    stImporta.versao = "VELHA"

                ' The first marker here is already claimed by an earlier Case at the same
                ' position. In practice only the second title reaches this branch.
                Case verificar_texto_existe(TextBox1, "Proposta Tokio Marine", 0), verificar_texto_existe(TextBox1, "Proposta Seguro Tokio Marine", 0)
                    stImporta.tipoproposta = "NR"
                    importar_auto_tokio()
                    stImporta.versao = "VELHA"

                ' An endorsement is accepted only when it substitutes an item. Otherwise the text
                ' is restored and the document is rejected.
                Case verificar_texto_existe(TextBox1, "Proposta Endosso Tokio Marine Auto", 1)
                    If verifica_linha_texto(TextBox1, "Substituição de Item") Then
                        stImporta.tipoproposta = "E"
                        importar_auto_tokio_Endosso2019()
                        stImporta.versao = "2019"
                    Else
                        stImporta.texto = auxOriginal
                        TextBox1.Text = stImporta.texto
                        mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                        Return False
                    End If

                ' Either registration number anywhere marks a new proposal of this layout.
                Case verifica_linha_texto(TextBox1, "61.383.493/0001-80") <> 0 Or verifica_linha_texto(TextBox1, "49.786.401/0001-08") <> 0
                    stImporta.tipoproposta = "NR"
                    importar_auto_sompo()

                Case verifica_linha_texto(TextBox1, "16825255000123")
                    stImporta.tipoproposta = "NR"
                    importar_auto_suhai()


                ' No marker matched. The text is restored, the user is told, and False is
                ' returned.
                Case Else
                    stImporta.texto = auxOriginal
                    TextBox1.Text = stImporta.texto
                    mensagem("Atenção!", "O documento escolhido não pode ser importado.")
                    Return False
            End Select

        Catch ex As Exception
            ' The error description is shown, and execution continues to the final Return True.
            erro_comum(Err.Description)
        End Try
        Return True

    End Function

End Class
