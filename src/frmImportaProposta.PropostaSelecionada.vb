' Routes one loaded import document to the single parameterless reader function that fits it,
' driven entirely by shared form state rather than arguments. carregar_proposta_selecionada reads
' stImporta.ramo to confirm a document is loaded, may copy wc_nomearquivo into
' stImporta.caminhoproposta, and then descends nested Select Case blocks keyed on
' stImporta.susepseguradora, versao, local and tipoproposta. The local letter C, P or F picks the
' cliente, proposta or financeiro reader respectively. Because no reader receives arguments,
' stImporta and the file path have to be filled before this method runs. Each reader's Boolean
' result becomes the method's result, with mensagem called when it is False, and erro_comum called
' when anything throws.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Picks one reader from insurer code, version, part (C, P or F) and proposal type, and runs at
    ''' most one reader per call. Returns True only when that reader returns True. It returns False
    ''' in three cases: no document is loaded, the chosen reader fails, or an exception is thrown.
    ''' </summary>
    Function carregar_proposta_selecionada() As Boolean

        ' Wrapping the whole body means the two guards, the path assignment, every reader call and
        ' every mensagem call share one handler. An exception at any of those steps therefore ends
        ' in the Catch below with a result of False, rather than escaping to whatever event or
        ' routine called this method.
        Try

            ' The DBNull test runs before my_trim so a database null never reaches the trim call.
            ' Both checks show the same prompt to load a document first.
            If IsDBNull(stImporta.ramo) = True Then
                ' Example: when stImporta.ramo holds DBNull.Value this branch runs, and the method
                ' returns before susepseguradora, versao, local or tipoproposta are even read, so
                ' no reader is called.
                mensagem("Atenção!", "Você deve carregar um documento para importação." + vbNewLine +
                         "Clique em BUSCAR PROPOSTA.")
                ' Returning here also skips the caminhoproposta assignment further down, so a call
                ' rejected by this guard leaves the stored path exactly as it was.
                Return False
            End If


            ' Also rejects a blank or whitespace-only value, which passes the DBNull test but
            ' still means no document was chosen.
            If my_trim(stImporta.ramo) = "" Then
                ' The prompt text is identical to the DBNull branch above, so the user sees the
                ' same instruction whether ramo was a database null or only blank after my_trim.
                mensagem("Atenção!", "Você deve carregar um documento para importação." + vbNewLine +
                         "Clique em BUSCAR PROPOSTA.")
                ' Like the first guard, this exit goes straight back to the caller without
                ' reaching the Catch block, so erro_comum is not called for a missing document,
                ' only mensagem.
                Return False
            End If

            ' An empty wc_nomearquivo leaves the path already in stImporta.caminhoproposta
            ' unchanged. A non-empty one replaces it before any reader runs.
            If wc_nomearquivo <> "" Then
                ' Example: with caminhoproposta holding an older path and wc_nomearquivo holding a
                ' newly picked file, every reader chosen below works from the new name. The
                ' assignment stays in stImporta even when no branch matches and the method returns
                ' False, so the next call starts from the new path.
                stImporta.caminhoproposta = wc_nomearquivo
            End If

            'Aqui começo a verificar qual o arquivo que se está importando
            'Primeira verificação é sobre a seguradora
            Select Case stImporta.susepseguradora
                ' Select Case compares susepseguradora as a string, so a code must match one of
                ' the listed values character for character, leading zeros included. Example: a
                ' value of 5886 instead of 05886 matches no case, no reader runs, and the method
                ' reaches the final Return False with no message.
                Case "05886" 'Porto Azul

                    ' Only "2026", "2021", "WINDOWS" and "WEB" are handled. There is no Case Else,
                    ' so any other version returns False without a warning.
                    Select Case stImporta.versao
                        ' For this insurer code tipoproposta is never read in any version, so for
                        ' a given version and part the same reader handles every proposal type,
                        ' whatever letters tipoproposta holds.
                        Case "2026"

                            ' Example: versao 2026 with local P calls the _2026 proposal reader
                            ' and nothing else. A local value other than C, P or F leaves this
                            ' inner Select without any call or warning, and control falls through
                            ' to the final Return False.
                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_PORTO_AZUL_2026() = True Then
                                        ' A True result returns at once from inside the Try, so no
                                        ' later Case is tested and mensagem is not called. The
                                        ' same early return applies to every successful reader in
                                        ' this method.
                                        Return True
                                    Else

                                        ' A failed reader shows this warning and then leaves every
                                        ' Select, ending at the final Return False. The same
                                        ' pattern repeats in every branch below.
                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                ' The three parts are independent calls: importing client,
                                ' proposal and payment data for one document takes three calls of
                                ' this method with local set to C, P and F in turn, since each
                                ' call runs at most one reader.
                                Case "P"
                                    If carregar_proposta_PORTO_AZUL_2026() = True Then
                                        Return True
                                    Else

                                        ' The warning text names neither the reader nor the part,
                                        ' so every failing branch in this method produces the same
                                        ' words and the user cannot tell from the message which
                                        ' reader failed.
                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                ' Example: versao 2026 with local F calls the _2026 payment
                                ' reader; if it returns False the warning is raised here and the
                                ' method ends with False.
                                Case "F"
                                    If carregar_financeiro_PORTO_AZUL_2026() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select
                        ' Version 2021 mirrors the 2026 layout one to one, each of C, P and F
                        ' mapped to the reader with the _2021 suffix, and again the proposal type
                        ' plays no part.
                        Case "2021"

                            Select Case stImporta.local
                                Case "C"
                                    ' These _2021 readers are also called from the 05355 branch,
                                    ' where susepseguradora in stImporta still holds 05355 while
                                    ' they run.
                                    If carregar_cliente_PORTO_AZUL_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_PORTO_AZUL_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_PORTO_AZUL_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select
                        ' WINDOWS and WEB readers carry the bare insurer code in their names
                        ' instead of a year, and each WEB reader differs from its WINDOWS partner
                        ' only by the _web suffix.
                        Case "WINDOWS"

                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05886() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_05886() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_05886() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select
                        ' Example: versao WEB with local F calls carregar_financeiro_05886_web;
                        ' versao WINDOWS with the same part calls carregar_financeiro_05886
                        ' instead.
                        Case "WEB"

                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05886_web() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_05886_web() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_05886_web() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select
                    End Select
                ' Example: local C, tipoproposta NR and versao 2018 call
                ' carregar_cliente_05312_2018. The same document with versao SET2018 falls to Case
                ' Else and calls carregar_cliente_05312, because SET2018 is only recognised under
                ' type E.
                Case "05312" 'Azul


                    ' This insurer routes in a different order from most others: part first, then
                    ' proposal type, then version. A change to the routing keys has to follow this
                    ' order.
                    Select Case stImporta.local
                        ' Client, proposal and payment parts each repeat the full type and version
                        ' nesting, so a new version or type for this code has to be added in all
                        ' three parts to be routed for all of them.
                        Case "C"

                            ' Only "NR" and "E" are handled here. Any other type, including "N" or
                            ' "R" on their own, matches nothing and returns False with no message.
                            Select Case stImporta.tipoproposta

                                ' NR is tested as one two-letter value; this branch never looks at
                                ' N or R separately, and a value holding only one of those letters
                                ' matches neither NR nor E.
                                Case "NR"

                                    ' Any version other than "2018" or "WEB", including an empty
                                    ' one, falls to the base readers through Case Else.
                                    Select Case stImporta.versao

                                        ' Only the exact string 2018 reaches the dated readers;
                                        ' SET2018 is a different value and, under NR, is handled
                                        ' by Case Else.
                                        Case "2018"


                                            If carregar_cliente_05312_2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        ' Example: versao WEB with local C and type NR calls
                                        ' carregar_cliente_05312_web; the same version with type E
                                        ' goes to the plain endorsement reader, since the
                                        ' endorsement branch has no WEB case.
                                        Case "WEB"

                                            If carregar_cliente_05312_web() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        ' Example: versao WINDOWS, which has its own readers under
                                        ' code 05886, lands here for code 05312 and calls
                                        ' carregar_cliente_05312, and so does an empty versao.
                                        Case Else


                                            If carregar_cliente_05312() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                ' Under type E the _2018 and _web client readers are never
                                ' reached, so those readers serve only NR documents for this code.
                                Case "E"

                                    ' For endorsements only "SET2018" has its own readers. Every
                                    ' other version, including "2018" and "WEB", uses the plain
                                    ' endorsement readers.
                                    Select Case stImporta.versao

                                        ' SET2018 is matched as a whole string, so it is the only
                                        ' version that picks the endorsement readers with the
                                        ' _SET2018 suffix.
                                        Case "SET2018"

                                            If carregar_cliente_05312_endosso_SET2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case Else


                                            If carregar_cliente_05312_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        ' The proposal part repeats the client part's split by type and then by
                        ' version with the same case values, swapping only the cliente readers for
                        ' proposta readers.
                        Case "P"

                            Select Case stImporta.tipoproposta

                                Case "NR"
                                    Select Case stImporta.versao

                                        Case "2018"


                                            ' Example: local P, type NR, versao 2018 calls
                                            ' carregar_proposta_05312_2018; the same values with
                                            ' type E call carregar_proposta_05312_endosso through
                                            ' the Case Else of the endorsement branch.
                                            If carregar_proposta_05312_2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "WEB"

                                            If carregar_proposta_05312_web() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case Else


                                            If carregar_proposta_05312() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                ' As in the client part, under E only SET2018 has its own proposal
                                ' reader, and every other version, empty included, takes
                                ' carregar_proposta_05312_endosso.
                                Case "E"

                                    Select Case stImporta.versao

                                        Case "SET2018"

                                            If carregar_proposta_05312_endosso_SET2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case Else


                                            If carregar_proposta_05312_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        ' Payment routing follows the same NR and E split and the same version
                        ' values, so for this code any combination that reaches a reader in one
                        ' part reaches the reader with the matching suffix in the other two parts.
                        Case "F"

                            Select Case stImporta.tipoproposta

                                Case "NR"

                                    Select Case stImporta.versao

                                        Case "2018"


                                            ' Example: local F, type NR, versao 2018 calls
                                            ' carregar_financeiro_05312_2018; with versao SET2018
                                            ' and the same type the Case Else below calls
                                            ' carregar_financeiro_05312.
                                            If carregar_financeiro_05312_2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "WEB"

                                            If carregar_financeiro_05312_web() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case Else


                                            If carregar_financeiro_05312() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select
                                ' Example: local F, type E and versao 2018 reach Case Else below
                                ' and call carregar_financeiro_05312_endosso, the base endorsement
                                ' payment reader.
                                Case "E"

                                    Select Case stImporta.versao

                                        Case "SET2018"

                                            If carregar_financeiro_05312_endosso_SET2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case Else


                                            If carregar_financeiro_05312_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select
                            End Select

                    End Select

                ' There is no Case Else on the version for this code, so any versao other than
                ' 2021, WINDOWS and WEB, an empty one included, matches nothing and the method
                ' returns False with no message.
                Case "05355" 'BRB


                    ' For this code version "2021" uses the same readers as code 05886 version
                    ' "2021". A change to those readers affects both insurer codes.
                    Select Case stImporta.versao

                        ' Unlike the WINDOWS branch below, this version never reads tipoproposta,
                        ' so N, R, NR and E documents are all routed by part alone.
                        Case "2021"

                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_PORTO_AZUL_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_PORTO_AZUL_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_PORTO_AZUL_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select

                        ' Only the WINDOWS version of this code reads the proposal type, and it
                        ' reads it separately inside each part.
                        Case "WINDOWS"

                            Select Case stImporta.local

                                Case "C"

                                    ' This branch expects the single-letter types "N", "R" and
                                    ' "E", not "NR" as other insurers use. A value of "NR" here
                                    ' matches nothing and returns False silently.
                                    Select Case stImporta.tipoproposta

                                        Case "N"

                                            ' Example: local C with tipoproposta N calls
                                            ' carregar_cliente_05355, the only plain client reader
                                            ' for this version.
                                            If carregar_cliente_05355() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        ' "R" and "E" share the endorsement client reader. Only
                                        ' "N" uses the plain one.
                                        Case "R"

                                            If carregar_cliente_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_cliente_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                ' For the proposal part every accepted type, N included, calls
                                ' carregar_proposta_05355_endosso, so there is no plain proposal
                                ' reader in this branch and the type only decides whether any
                                ' reader runs at all.
                                Case "P"

                                    Select Case stImporta.tipoproposta

                                        Case "N"

                                            If carregar_proposta_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        ' The three cases are kept apart but each makes the
                                        ' identical call, so a single Case listing N, R and E
                                        ' would give the same routing.
                                        Case "R"
                                            If carregar_proposta_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_proposta_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                ' Example: local F with tipoproposta N calls
                                ' carregar_financeiro_05355, while R or E call the endorsement
                                ' payment reader. A value of NR matches none of the three cases
                                ' here either, so no reader runs.
                                Case "F"

                                    Select Case stImporta.tipoproposta

                                        Case "N"

                                            If carregar_financeiro_05355() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        ' As with client data, "R" and "E" share the endorsement
                                        ' payment reader.
                                        Case "R"

                                            If carregar_financeiro_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_financeiro_05355_endosso() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        ' The WEB readers for this code take no type check, so NR, N, R and E
                        ' documents all reach the same _web reader for a given part.
                        Case "WEB"


                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05355_web() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If
                                Case "P"
                                    If carregar_proposta_05355_web() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If
                                Case "F"
                                    If carregar_financeiro_05355_web() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select


                    End Select


                ' Proposal type is never read for this code in either branch, so routing depends
                ' only on whether versao is 2021 and on the part letter.
                Case "05665" 'SULAMERICA

                    ' "2021" has its own readers. Every other version, including an empty one,
                    ' uses the base readers.
                    Select Case stImporta.versao

                        Case "2021"

                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05665_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_05665_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_05665_2021() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select

                        ' Example: versao WEB, 2018 or an empty string with local P all reach this
                        ' branch and call carregar_proposta_05665; only the exact value 2021
                        ' avoids it.
                        Case Else
                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05665() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_05665() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_05665() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select
                    End Select


                Case "06572" 'ICATU

                    ' No version or proposal type is checked for this code. One reader per part
                    ' covers every document.
                    Select Case stImporta.local
                        ' Example: an 06572 document with local C calls carregar_cliente_06572
                        ' whatever versao and tipoproposta hold; only a local outside C, P and F
                        ' skips every reader.
                        Case "C"
                            If carregar_cliente_06572() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "P"
                            If carregar_proposta_06572() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "F"
                            If carregar_financeiro_06572() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                    End Select


                ' Every version of this code accepts only the two types NR and E, so single-letter
                ' types such as N or R return False silently in all four branches.
                Case "05118" 'Pottencial

                    ' Only "VELHA", "NOVA", "2017" and "2018" are handled. Any other version
                    ' returns False without a warning.
                    Select Case stImporta.versao

                        ' Example: versao VELHA, local P and type E call
                        ' carregar_proposta_05118_endosso, while type NR with the same values
                        ' calls carregar_proposta_05118.
                        Case "VELHA"

                            Select Case stImporta.local
                                Case "C"

                                    ' Only the "VELHA" version keeps separate readers for
                                    ' new/renewal and endorsement. The other versions of this code
                                    ' use one reader per part for both types.
                                    Select Case stImporta.tipoproposta

                                        Case "NR"

                                            If carregar_cliente_05118() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_cliente_05118_endosso() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select


                                ' The proposal part repeats the client part's NR and E split with
                                ' its own readers, so the two types reach different proposal
                                ' readers in this version.
                                Case "P"

                                    Select Case stImporta.tipoproposta

                                        Case "NR"

                                            If carregar_proposta_05118() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_proposta_05118_endosso() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select


                                ' Example: versao VELHA, local F, type E calls
                                ' carregar_financeiro_05118_endosso; type NR calls
                                ' carregar_financeiro_05118.
                                Case "F"

                                    Select Case stImporta.tipoproposta

                                        Case "NR"

                                            If carregar_financeiro_05118() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_financeiro_05118_endosso() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        Case "NOVA"

                            ' Each part in this version has its own Select on tipoproposta, so the
                            ' NR and E check is made three times, and accepting a new type here
                            ' means editing all three parts.
                            Select Case stImporta.local


                                Case "C"
                                    ' "NR" and "E" call the same reader here, so the type does not
                                    ' change the result for this version. Any other type still
                                    ' returns False.
                                    Select Case stImporta.tipoproposta

                                        Case "NR"

                                            If carregar_cliente_05118_nova() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_cliente_05118_nova() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                Case "P"

                                    Select Case stImporta.tipoproposta

                                        Case "NR"

                                            ' Example: versao NOVA, local P, type NR calls
                                            ' carregar_proposta_05118_nova, and type E repeats the
                                            ' same call in the next case.
                                            If carregar_proposta_05118_nova() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_proposta_05118_nova() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select


                                Case "F"

                                    Select Case stImporta.tipoproposta

                                        Case "NR"

                                            ' Example: versao NOVA with local F calls
                                            ' carregar_financeiro_05118_nova for either accepted
                                            ' type; a failure there raises the warning and the
                                            ' method returns False.
                                            If carregar_financeiro_05118_nova() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_financeiro_05118_nova() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select
                            End Select


                        Case "2017"

                            ' Version 2017 keeps the per-part layout of NOVA, one Select on the
                            ' type inside each part, with the _2017 suffix on every reader.
                            Select Case stImporta.local

                                Case "C"

                                    ' As in "NOVA", both types share one reader per part. Only
                                    ' "NR" and "E" are accepted.
                                    Select Case stImporta.tipoproposta

                                        Case "NR"
                                            If carregar_cliente_05118_2017() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If
                                        Case "E"
                                            If carregar_cliente_05118_2017() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                Case "P"

                                    Select Case stImporta.tipoproposta

                                        Case "NR"
                                            If carregar_proposta_05118_2017() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"
                                            If carregar_proposta_05118_2017() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                ' Example: versao 2017, local F and type NR or E both call
                                ' carregar_financeiro_05118_2017.
                                Case "F"

                                    Select Case stImporta.tipoproposta

                                        Case "NR"
                                            If carregar_financeiro_05118_2017() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"
                                            If carregar_financeiro_05118_2017() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        Case "2018"

                            Select Case stImporta.local

                                ' Version 2018 routes exactly like 2017 and NOVA but with the
                                ' _2018 suffix, still checking the type once per part.
                                Case "C"

                                    Select Case stImporta.tipoproposta

                                        ' Both types are listed in one Case, with the same effect
                                        ' as the separate branches used for "2017" and "NOVA".
                                        Case "NR", "E"

                                            If carregar_cliente_05118_2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                Case "P"

                                    Select Case stImporta.tipoproposta

                                        Case "NR", "E"

                                            If carregar_proposta_05118_2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                ' Example: versao 2018, local F, type E calls
                                ' carregar_financeiro_05118_2018, while the same values under code
                                ' 05312 go to carregar_financeiro_05312_endosso, because that code
                                ' separates E from version 2018.
                                Case "F"

                                    Select Case stImporta.tipoproposta

                                        Case "NR", "E"

                                            If carregar_financeiro_05118_2018() = True Then

                                                Return True

                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                    End Select

                Case "05185" 'Mongeral

                    ' No version or proposal type is checked. Every document of this code uses the
                    ' same three readers.
                    Select Case stImporta.local
                        ' Example: local P always calls carregar_proposta_05185; if it returns
                        ' False the warning is raised and the method returns False.
                        Case "C"
                            If carregar_cliente_05185() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "P"
                            If carregar_proposta_05185() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "F"
                            If carregar_financeiro_05185() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                    End Select

                ' This is the only insurer code routed with an If on versao instead of a Select,
                ' so there is one special version and no version value can leave it without a
                ' branch.
                Case "05321" 'Allianz

                    ' The test is a plain equality against "WEB". Any other version, including an
                    ' empty one, takes the non-web readers below.
                    If stImporta.versao = "WEB" Then

                        Select Case stImporta.local
                            Case "C"
                                If carregar_cliente_05321_web() = True Then
                                    Return True
                                Else
                                    mensagem("Atenção!", "Não foi possível importar documento.")
                                End If
                            Case "P"
                                If carregar_proposta_05321_web() = True Then
                                    Return True
                                Else
                                    mensagem("Atenção!", "Não foi possível importar documento.")
                                End If
                            ' In the WEB branch payment data ignores tipoproposta, unlike the
                            ' non-web branch below, so every type reaches
                            ' carregar_financeiro_05321_web.
                            Case "F"
                                If carregar_financeiro_05321_web() = True Then
                                    Return True
                                Else
                                    mensagem("Atenção!", "Não foi possível importar documento.")
                                End If
                        End Select

                    Else

                        ' Example: versao 2021 with local C calls carregar_cliente_05321; with
                        ' local F the type must also be NR or E, otherwise no reader runs.
                        Select Case stImporta.local
                            Case "C"
                                If carregar_cliente_05321() = True Then
                                    Return True
                                Else
                                    mensagem("Atenção!", "Não foi possível importar documento.")
                                End If
                            Case "P"
                                If carregar_proposta_05321() = True Then
                                    Return True
                                Else
                                    mensagem("Atenção!", "Não foi possível importar documento.")
                                End If
                            Case "F"
                                ' In the non-web branch only payment data depends on the proposal
                                ' type. Client and proposal data use one reader for both types.
                                Select Case stImporta.tipoproposta
                                    ' Example: tipoproposta NR calls
                                    ' carregar_financeiro_05321_novorenovacao, while a
                                    ' single-letter N or R matches neither case and returns False
                                    ' silently.
                                    Case "NR"
                                        If carregar_financeiro_05321_novorenovacao() = True Then
                                            Return True
                                        Else
                                            mensagem("Atenção!", "Não foi possível importar documento.")
                                        End If
                                    Case "E"
                                        If carregar_financeiro_05321_endosso() = True Then
                                            Return True
                                        Else
                                            mensagem("Atenção!", "Não foi possível importar documento.")
                                        End If
                                End Select
                        End Select

                    End If


                Case "05177" 'Tokio
                    ' Only "2023" and "2019" are handled. Any other version returns False without
                    ' a warning.
                    Select Case stImporta.versao

                        ' Proposal type is not read in either version of this code; only versao
                        ' and local decide the reader.
                        Case "2023"

                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05177_2023() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_05177_2023() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_05177_2023() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select

                        ' Example: versao 2019 with local F calls carregar_financeiro_05177_2019;
                        ' versao 2021 matches neither case and nothing runs.
                        Case "2019"
                            Select Case stImporta.local
                                Case "C"
                                    If carregar_cliente_05177_2019() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_05177_2019() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_05177_2019() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select


                    End Select

                Case "06190" 'BRADESCO


                    ' "2016", "2019" and "2021" have dedicated readers. Every other version falls
                    ' to the generic readers in Case Else.
                    Select Case stImporta.versao

                        Case "2016"


                            ' In "2016" only payment data is split by type. An endorsement uses
                            ' the same payment reader as the Case Else branch, not a 2016-specific
                            ' one.
                            Select Case stImporta.local

                                Case "C"
                                    ' The todas_2016 readers serve client and proposal data of
                                    ' every type, including types the payment Select below
                                    ' rejects. Example: type N with local C calls
                                    ' carregar_cliente_06190_todas_2016, but type N with local F
                                    ' calls nothing and returns False.
                                    If carregar_cliente_06190_todas_2016() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_06190_todas_2016() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    Select Case stImporta.tipoproposta
                                        Case "NR"

                                            ' Example: versao 2016, local F and type NR call
                                            ' carregar_financeiro_06190_novorenovacao_2016, the
                                            ' only reader in this branch dedicated to both 2016
                                            ' and new or renewal documents.
                                            If carregar_financeiro_06190_novorenovacao_2016() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_financeiro_06190_todas() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        Case "2019"

                            ' In "2019" the proposal type is not checked. Every type uses these
                            ' readers.
                            Select Case stImporta.local
                                Case "C"
                                    ' Example: versao 2019, type NR and local C call
                                    ' carregar_cliente_06190_endosso_2019, so documents of any
                                    ' type are read by the readers with endosso in their names.
                                    If carregar_cliente_06190_endosso_2019() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_06190_endosso_2019() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    If carregar_financeiro_06190_endosso_2019() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                            End Select
                        Case "2021"

                            ' In "2021" the type is checked before the part, and it uses the
                            ' single-letter types "N", "R" and "E". A value of "NR" matches
                            ' nothing here and returns False silently.
                            Select Case stImporta.tipoproposta

                                ' N and R share one Case, so new and renewal documents follow the
                                ' same three _2021 readers, and only E changes which proposal and
                                ' payment readers run.
                                Case "N", "R"
                                    Select Case stImporta.local
                                        Case "C"
                                            If carregar_cliente_06190_2021() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If
                                        Case "P"
                                            If carregar_proposta_06190_2021() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If
                                        Case "F"
                                            If carregar_financeiro_06190_2021() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                                Case "E"
                                    Select Case stImporta.local
                                        Case "C"
                                            ' An endorsement still uses the same client reader as
                                            ' new and renewal. Only proposal and payment data have
                                            ' endorsement readers.
                                            If carregar_cliente_06190_2021() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If
                                        Case "P"
                                            ' Example: versao 2021, type E and local P call
                                            ' carregar_proposta_06190_2021_Endosso, while type N
                                            ' or R with the same part call
                                            ' carregar_proposta_06190_2021.
                                            If carregar_proposta_06190_2021_Endosso() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If
                                        Case "F"
                                            If carregar_financeiro_06190_2021_Endosso() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select

                        ' Any version not listed above, including an empty one, uses these
                        ' readers.
                        Case Else


                            ' Example: versao 2022 or an empty versao with local C calls
                            ' carregar_cliente_06190_todas whatever the type holds.
                            Select Case stImporta.local

                                Case "C"
                                    If carregar_cliente_06190_todas() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "P"
                                    If carregar_proposta_06190_todas() = True Then
                                        Return True
                                    Else

                                        mensagem("Atenção!", "Não foi possível importar documento.")

                                    End If

                                Case "F"
                                    ' Only "NR" and "E" are accepted for payment data. Client and
                                    ' proposal data are read the same way for every type.
                                    Select Case stImporta.tipoproposta
                                        ' Example: both this Case Else and version 2016 send type
                                        ' E to carregar_financeiro_06190_todas, so a change to
                                        ' that reader affects both routes.
                                        Case "NR"

                                            If carregar_financeiro_06190_novorenovacao() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                        Case "E"

                                            If carregar_financeiro_06190_todas() = True Then
                                                Return True
                                            Else

                                                mensagem("Atenção!", "Não foi possível importar documento.")

                                            End If

                                    End Select

                            End Select



                    End Select

                Case "05720" 'ESSOR


                    ' No version or proposal type is checked for this code.
                    Select Case stImporta.local
                        ' Example: local F calls carregar_financeiro_05720 whatever versao and
                        ' tipoproposta hold.
                        Case "C"
                            If carregar_cliente_05720() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "P"
                            If carregar_proposta_05720() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "F"
                            If carregar_financeiro_05720() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                    End Select

                Case "04952" 'Zurich

                    ' No version or proposal type is checked for this code.
                    Select Case stImporta.local
                        ' Like codes 06572, 05185 and 05720, this code maps each part letter to
                        ' exactly one reader.
                        Case "C"
                            If carregar_cliente_04952() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "P"
                            If carregar_proposta_04952() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                        Case "F"
                            If carregar_financeiro_04952() = True Then
                                Return True
                            Else

                                mensagem("Atenção!", "Não foi possível importar documento.")

                            End If

                    End Select

            End Select

            ' Reached after a reader returned False, whose warning was already shown. Also reached
            ' when no branch matched, because the insurer code, version, part or type is not one
            ' of the listed values. In that case no message is shown, so the caller only sees
            ' False.
            Return False


        Catch ex As Exception

            ' Any exception thrown by a reader lands here. The error text is reported and the
            ' import counts as failed, so exceptions never escape to the caller.
            Call erro_comum(Err.Description)
            ' Visual Basic fills the Err object when a Catch block is entered, so Err.Description
            ' holds the caught exception's message. Returning False afterwards keeps the Boolean
            ' result, and the caller cannot tell an exception from a reader that returned False
            ' except by what erro_comum reported.
            Return False

        End Try

    End Function

End Class
