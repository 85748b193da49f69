' Saves a supplier with its addresses, phones, internet entries and bank accounts, and lists
' payable titles for reports. The save function runs everything in one transaction on one
' connection. It inserts or updates the parent row, then, for each of the four child tables,
' deletes every stored row for that supplier and inserts the rows received, so the given tables
' replace what was stored. Its result is a one-row table with codigo, mensagem and vf. The two
' query functions take a date range and an inclusive supplier code range and return a DataTable
' named "retorno", which has no columns after a failure.
Imports System.Data.SqlClient

Partial Module webservicelocal

	''' <summary>
	''' Only row 0 of tbFornecedor is read, so it must hold at least one row. The child tables may
	''' be empty: an empty table still deletes the stored rows and inserts nothing, which leaves
	''' that supplier with no entries of that kind. On success, vf is True and codigo is the
	''' supplier's code. On any failure, vf is False, codigo is 0 and mensagem holds the reason.
	''' </summary>
	Function frmFornecedorManutencao_Salvar(wc_registro As String, tbFornecedor As DataTable, tbEndereco As DataTable, tbFones As DataTable, tbInternet As DataTable, tbContas As DataTable) As DataTable
		Dim cn As New SqlConnection
		cn.ConnectionString = string_conexao(wc_registro)

		' Row 0 starts with failure values, and each exit path below overwrites all three fields
		' before returning it.
		Dim dsret As New dsRetornoWeb.retornoDataTable
		dsret.Rows.Add()
		dsret.Rows(0)("codigo") = 0
		dsret.Rows(0)("mensagem") = ""
		dsret.Rows(0)("vf") = False

		' All commands and typed parameters are built before the connection opens. Only the
		' parameter values change later, so each insert command is reused for every row of its
		' loop.
		Dim cmdInsertForn As New SqlClient.SqlCommand
		cmdInsertForn.Connection = cn
		' scope_identity returns the identity made in this scope, so an identity created by a
		' trigger on fornecedor is not returned here.
		cmdInsertForn.CommandText = "insert into fornecedor (razao,fantasia,contato,obs,datacadastro,codpessoa,cpf,cnpj,documento,resumo) values (@prazao,@pfantasia,@pcontato,@pobs,@pdatacadastro,@pcodpessoa,@pcpf,@pcnpj,@pdocumento,@presumo); select cast(scope_identity() as int)"
		cmdInsertForn.Parameters.Add("prazao", SqlDbType.VarChar)
		cmdInsertForn.Parameters.Add("pfantasia", SqlDbType.VarChar)
		cmdInsertForn.Parameters.Add("pcontato", SqlDbType.VarChar)
		cmdInsertForn.Parameters.Add("pobs", SqlDbType.VarChar)
		' Only the insert sets datacadastro. The update below leaves that column alone, so the
		' date from the first save is kept.
		cmdInsertForn.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
		cmdInsertForn.Parameters.Add("pcodpessoa", SqlDbType.Int)
		cmdInsertForn.Parameters.Add("pcpf", SqlDbType.VarChar)
		cmdInsertForn.Parameters.Add("pcnpj", SqlDbType.VarChar)
		cmdInsertForn.Parameters.Add("pdocumento", SqlDbType.VarChar)
		cmdInsertForn.Parameters.Add("presumo", SqlDbType.VarChar)

		Dim cmdUpdateForn As New SqlClient.SqlCommand
		cmdUpdateForn.Connection = cn
		cmdUpdateForn.CommandText = "update fornecedor set razao=@prazao,fantasia=@pfantasia,contato=@pcontato,obs=@pobs,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj,documento=@pdocumento,resumo=@presumo where codigo=@pcodigo"
		cmdUpdateForn.Parameters.Add("prazao", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("pfantasia", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("pcontato", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("pobs", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("pcodpessoa", SqlDbType.Int)
		cmdUpdateForn.Parameters.Add("pcpf", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("pcnpj", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("pdocumento", SqlDbType.VarChar)
		cmdUpdateForn.Parameters.Add("presumo", SqlDbType.VarChar)
		' pcodigo feeds the where clause, so only the row whose code came in the supplier table is
		' changed.
		cmdUpdateForn.Parameters.Add("pcodigo", SqlDbType.Int)

		' The delete/insert pairs below replace a supplier's child rows as a whole rather than
		' matching rows one by one.
		Dim cmdDeleteEndereco As New SqlClient.SqlCommand
		cmdDeleteEndereco.Connection = cn
		cmdDeleteEndereco.CommandText = "delete from fornecedor_enderecos where cod_fornecedor=@pcod_fornecedor"
		cmdDeleteEndereco.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

		Dim cmdInsertEndereco As New SqlClient.SqlCommand
		cmdInsertEndereco.Connection = cn
		cmdInsertEndereco.CommandText = "insert into fornecedor_enderecos (cod_fornecedor,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,padrao,endereco) values (@pcod_fornecedor,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@ppadrao,@pendereco)"
		cmdInsertEndereco.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
		cmdInsertEndereco.Parameters.Add("pcodtipoendereco", SqlDbType.Int)
		cmdInsertEndereco.Parameters.Add("pcep", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("plogradouro", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("pnumero", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("pcomplemento", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("pbairro", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("pcidade", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("pestado", SqlDbType.VarChar)
		cmdInsertEndereco.Parameters.Add("ppadrao", SqlDbType.Bit)
		cmdInsertEndereco.Parameters.Add("pendereco", SqlDbType.VarChar)

		Dim cmdDeleteFones As New SqlClient.SqlCommand
		cmdDeleteFones.Connection = cn
		cmdDeleteFones.CommandText = "delete from fornecedor_fones where cod_fornecedor=@pcod_fornecedor"
		cmdDeleteFones.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

		Dim cmdInsertFones As New SqlClient.SqlCommand
		cmdInsertFones.Connection = cn
		cmdInsertFones.CommandText = "insert into fornecedor_fones (cod_fornecedor,codtipofone,fone,obs) values (@pcod_fornecedor,@pcodtipofone,@pfone,@pobs)"
		cmdInsertFones.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
		cmdInsertFones.Parameters.Add("pcodtipofone", SqlDbType.Int)
		cmdInsertFones.Parameters.Add("pfone", SqlDbType.VarChar)
		cmdInsertFones.Parameters.Add("pobs", SqlDbType.VarChar)

		Dim cmdDeleteInternet As New SqlClient.SqlCommand
		cmdDeleteInternet.Connection = cn
		cmdDeleteInternet.CommandText = "delete from fornecedor_internet where cod_fornecedor=@pcod_fornecedor"
		cmdDeleteInternet.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

		Dim cmdInsertInternet As New SqlClient.SqlCommand
		cmdInsertInternet.Connection = cn
		cmdInsertInternet.CommandText = "insert into fornecedor_internet (cod_fornecedor,codtipointernet,internet,obs) values (@pcod_fornecedor,@pcodtipointernet,@pinternet,@pobs)"
		cmdInsertInternet.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
		cmdInsertInternet.Parameters.Add("pcodtipointernet", SqlDbType.Int)
		cmdInsertInternet.Parameters.Add("pinternet", SqlDbType.VarChar)
		cmdInsertInternet.Parameters.Add("pobs", SqlDbType.VarChar)

		Dim cmdDeleteContas As New SqlClient.SqlCommand
		cmdDeleteContas.Connection = cn
		cmdDeleteContas.CommandText = "delete from fornecedor_contas where cod_fornecedor=@pcod_fornecedor"
		cmdDeleteContas.Parameters.Add("pcod_fornecedor", SqlDbType.Int)

		Dim cmdInsertContas As New SqlClient.SqlCommand
		cmdInsertContas.Connection = cn
		cmdInsertContas.CommandText = "insert into fornecedor_contas (cod_fornecedor,codbanco,agencia,conta,codpessoa,cpfcnpj,obs) values (@pcod_fornecedor,@pcodbanco,@pagencia,@pconta,@pcodpessoa,@pcpfcnpj,@pobs)"
		cmdInsertContas.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
		cmdInsertContas.Parameters.Add("pcodbanco", SqlDbType.Int)
		cmdInsertContas.Parameters.Add("pagencia", SqlDbType.VarChar)
		cmdInsertContas.Parameters.Add("pconta", SqlDbType.VarChar)
		cmdInsertContas.Parameters.Add("pcodpessoa", SqlDbType.Int)
		cmdInsertContas.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
		cmdInsertContas.Parameters.Add("pobs", SqlDbType.VarChar)

		' trans is declared outside both Try blocks so that the second block's handler can roll it
		' back. It is assigned before any statement runs, because the first handler returns on
		' failure.
		Dim trans As SqlTransaction
		Dim cod_fornecedor As Integer
		Dim i As Integer

		Try
			' Opening the connection and starting the transaction have their own handler. A
			' failure here returns a connection message and never reaches a rollback on a
			' transaction that does not exist.
			abrir_cnSQL(cn)
			trans = cn.BeginTransaction
			' Each command must be tied to the transaction. ADO.NET refuses to run a command on a
			' connection with a pending local transaction unless the command carries that
			' transaction.
			cmdInsertForn.Transaction = trans
			cmdUpdateForn.Transaction = trans
			cmdDeleteEndereco.Transaction = trans
			cmdInsertEndereco.Transaction = trans
			cmdDeleteFones.Transaction = trans
			cmdInsertFones.Transaction = trans
			cmdDeleteInternet.Transaction = trans
			cmdInsertInternet.Transaction = trans
			cmdDeleteContas.Transaction = trans
			cmdInsertContas.Transaction = trans
		Catch ex As Exception
			fechar_cn(cn)
			dsret.Rows(0)("codigo") = 0
			dsret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
			dsret.Rows(0)("vf") = False
			Return dsret
		End Try

		Try
			Dim rs As System.Data.DataRow
			' A codigo of 0 selects an insert, and any other value is taken as an existing
			' supplier's code. Example: codigo 0 inserts, and an identity of 57 becomes
			' cod_fornecedor. Codigo 12 updates the row where codigo=12, and the children are
			' rewritten under 12.
			If tbFornecedor.Rows(0)("codigo") = 0 Then
				rs = tbFornecedor.Rows(0)
				cmdInsertForn.Parameters("prazao").Value = rs("razao")
				cmdInsertForn.Parameters("pfantasia").Value = rs("fantasia")
				cmdInsertForn.Parameters("pcontato").Value = rs("contato")
				cmdInsertForn.Parameters("pobs").Value = rs("obs")
				' The registration date comes from data12(Today) on this side, not from the
				' incoming row.
				cmdInsertForn.Parameters("pdatacadastro").Value = data12(Today)
				cmdInsertForn.Parameters("pcodpessoa").Value = rs("codpessoa")
				cmdInsertForn.Parameters("pcpf").Value = rs("cpf")
				cmdInsertForn.Parameters("pcnpj").Value = rs("cnpj")
				cmdInsertForn.Parameters("pdocumento").Value = rs("documento")
				cmdInsertForn.Parameters("presumo").Value = rs("resumo")
				' The new code is the identity generated by this insert, read in the same
				' statement. The child rows below are written under this value.
				cod_fornecedor = cmdInsertForn.ExecuteScalar
				rs = Nothing
			Else
				rs = tbFornecedor.Rows(0)
				cmdUpdateForn.Parameters("prazao").Value = rs("razao")
				cmdUpdateForn.Parameters("pfantasia").Value = rs("fantasia")
				cmdUpdateForn.Parameters("pcontato").Value = rs("contato")
				cmdUpdateForn.Parameters("pobs").Value = rs("obs")
				cmdUpdateForn.Parameters("pcodpessoa").Value = rs("codpessoa")
				cmdUpdateForn.Parameters("pcpf").Value = rs("cpf")
				cmdUpdateForn.Parameters("pcnpj").Value = rs("cnpj")
				cmdUpdateForn.Parameters("pdocumento").Value = rs("documento")
				cmdUpdateForn.Parameters("presumo").Value = rs("resumo")
				cmdUpdateForn.Parameters("pcodigo").Value = rs("codigo")
				cmdUpdateForn.ExecuteNonQuery()
				rs = Nothing
				' When updating, the children are keyed by the code the caller sent, because no
				' identity is produced.
				cod_fornecedor = tbFornecedor.Rows(0)("codigo")
			End If

			'deletar endereços
			cmdDeleteEndereco.Parameters("pcod_fornecedor").Value = cod_fornecedor
			' The delete runs inside the transaction, so if a later insert fails, the rollback
			' restores the rows it removed.
			cmdDeleteEndereco.ExecuteNonQuery()
			'inserir endereços
			For i = 0 To tbEndereco.Rows.Count - 1
				rs = tbEndereco.Rows(i)
				cmdInsertEndereco.Parameters("pcod_fornecedor").Value = cod_fornecedor
				cmdInsertEndereco.Parameters("pcodtipoendereco").Value = rs("codtipoendereco")
				cmdInsertEndereco.Parameters("pcep").Value = rs("cep")
				cmdInsertEndereco.Parameters("ptipologradouro").Value = rs("tipologradouro")
				cmdInsertEndereco.Parameters("plogradouro").Value = rs("logradouro")
				cmdInsertEndereco.Parameters("pnumero").Value = rs("numero")
				cmdInsertEndereco.Parameters("pcomplemento").Value = rs("complemento")
				cmdInsertEndereco.Parameters("pbairro").Value = rs("bairro")
				cmdInsertEndereco.Parameters("pcidade").Value = rs("cidade")
				cmdInsertEndereco.Parameters("pestado").Value = rs("estado")
				' padrao goes to a bit parameter, so the source value must convert to a Boolean.
				cmdInsertEndereco.Parameters("ppadrao").Value = rs("padrao")
				cmdInsertEndereco.Parameters("pendereco").Value = rs("endereco")
				cmdInsertEndereco.ExecuteNonQuery()
				rs = Nothing
			Next

			' deletar fones
			cmdDeleteFones.Parameters("pcod_fornecedor").Value = cod_fornecedor
			cmdDeleteFones.ExecuteNonQuery()
			'inserir fones
			For i = 0 To tbFones.Rows.Count - 1
				' Phones follow the same delete-then-insert pattern as addresses, with the
				' supplier code set again on every row.
				rs = tbFones.Rows(i)
				cmdInsertFones.Parameters("pcod_fornecedor").Value = cod_fornecedor
				cmdInsertFones.Parameters("pcodtipofone").Value = rs("codtipofone")
				cmdInsertFones.Parameters("pfone").Value = rs("fone")
				cmdInsertFones.Parameters("pobs").Value = rs("obs")
				cmdInsertFones.ExecuteNonQuery()
				rs = Nothing
			Next

			' deletar internet
			cmdDeleteInternet.Parameters("pcod_fornecedor").Value = cod_fornecedor
			cmdDeleteInternet.ExecuteNonQuery()
			'inserir internet
			For i = 0 To tbInternet.Rows.Count - 1
				' Internet entries are replaced in the same way, keyed by the supplier code.
				rs = tbInternet.Rows(i)
				cmdInsertInternet.Parameters("pcod_fornecedor").Value = cod_fornecedor
				cmdInsertInternet.Parameters("pcodtipointernet").Value = rs("codtipointernet")
				cmdInsertInternet.Parameters("pinternet").Value = rs("internet")
				cmdInsertInternet.Parameters("pobs").Value = rs("obs")
				cmdInsertInternet.ExecuteNonQuery()
				rs = Nothing
			Next

			' deletar contas
			cmdDeleteContas.Parameters("pcod_fornecedor").Value = cod_fornecedor
			cmdDeleteContas.ExecuteNonQuery()
			'inserir contas
			For i = 0 To tbContas.Rows.Count - 1
				' Bank accounts carry their own codpessoa and cpfcnpj, separate from the supplier
				' row's values.
				rs = tbContas.Rows(i)
				cmdInsertContas.Parameters("pcod_fornecedor").Value = cod_fornecedor
				cmdInsertContas.Parameters("pcodbanco").Value = rs("codbanco")
				cmdInsertContas.Parameters("pagencia").Value = rs("agencia")
				cmdInsertContas.Parameters("pconta").Value = rs("conta")
				cmdInsertContas.Parameters("pcodpessoa").Value = rs("codpessoa")
				cmdInsertContas.Parameters("pcpfcnpj").Value = rs("cpfcnpj")
				cmdInsertContas.Parameters("pobs").Value = rs("obs")
				cmdInsertContas.ExecuteNonQuery()
				rs = Nothing
			Next

			' The commit comes only after all four child tables are written. A failure anywhere
			' before it undoes the parent insert or update as well.
			trans.Commit()
			fechar_cn(cn)

			' Returning the code lets a caller that saved a new supplier learn the identity it
			' received.
			dsret.Rows(0)("codigo") = cod_fornecedor
			dsret.Rows(0)("mensagem") = ""
			dsret.Rows(0)("vf") = True
		Catch ex As Exception
			' The rollback has its own Try because it can also throw, for example when the
			' connection has dropped. In that case a fixed communication message replaces the one
			' built by mensagem_erro_comum.
			Try
				trans.Rollback()
				fechar_cn(cn)
				dsret.Rows(0)("codigo") = 0
				dsret.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
				dsret.Rows(0)("vf") = False
			Catch exx As Exception
				fechar_cn(cn)
				dsret.Rows(0)("codigo") = 0
				dsret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
				dsret.Rows(0)("vf") = False
			End Try
		End Try

		Return dsret
	End Function

	''' <summary>
	''' Lists titles with cod_status=1 whose due date falls between the two dates, for suppliers
	''' whose code is between the two bounds, both ends inclusive. Example: codes 5 and 5 select a
	''' single supplier. The dates first pass through primeira_hora and ultima_hora.
	''' </summary>
	Function dsPagar_titulos_aberto(wc_registro As String, wd_dtinicio As Date, wd_dtfinal As Date, wn_codfornecedor1 As Integer, wn_codfornecedor2 As Integer) As DataTable
		wd_dtinicio = primeira_hora(wd_dtinicio)
		wd_dtfinal = ultima_hora(wd_dtfinal)
		Dim cn As New SqlConnection
		cn.ConnectionString = string_conexao(wc_registro)

		' The table name "retorno" is set here. Fill adds the columns from the query result.
		Dim ds As New DataTable("retorno")

		Dim da As SqlDataAdapter
		Dim cmd As New SqlCommand
		cmd.Connection = cn
		' Every join is an inner join, so a title missing any related nota, local, ccusto,
		' fornecedor, grupo or subgrupo row is left out. Both tables' vldesconto columns are
		' selected without aliases, and Fill gives the second one a numbered name. Rows are sorted
		' by due date and then by supplier fantasia.
		cmd.CommandText = "select cp_titulo.codigo,cp_titulo.cod_nota,cp_titulo.titulo,cp_titulo.cod_local,cp_titulo.dtvencimento,cp_titulo.vloriginal,cp_titulo.vldesconto,cp_titulo.documento,cp_titulo.nparcela,cp_titulo.cod_cc,cp_titulo.cod_formapagto,cp_nota.nota,cp_nota.cod_ccusto,cp_nota.cod_fornecedor,cp_nota.cod_grupo,cp_nota.cod_subgrupo,cp_nota.dtemissao,cp_nota.vlbruto,cp_nota.vldesconto,cp_nota.vlliquido,cp_nota.automatico,cp_nota.obs,cp_localtitulo.descricao as localtitulo_descricao,cp_ccusto.descricao as ccusto_descricao,fornecedor.fantasia as fornecedor_descricao,cp_grupo.descricao as grupo_descricao,cp_subgrupo.descricao as subgrupo_descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo where cod_status=1 and dtvencimento >= @pdtinicio and dtvencimento <= @pdtfinal and cp_nota.cod_fornecedor >= @pcodfornecedor1 and cp_nota.cod_fornecedor <= @pcodfornecedor2 order by dtvencimento,fornecedor.fantasia"
		cmd.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
		cmd.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
		cmd.Parameters.Add("pcodfornecedor1", SqlDbType.Int)
		cmd.Parameters.Add("pcodfornecedor2", SqlDbType.Int)
		cmd.Parameters("pdtinicio").Value = wd_dtinicio
		cmd.Parameters("pdtfinal").Value = wd_dtfinal
		cmd.Parameters("pcodfornecedor1").Value = wn_codfornecedor1
		cmd.Parameters("pcodfornecedor2").Value = wn_codfornecedor2
		Try
			' The connection is never opened here. SqlDataAdapter.Fill opens a closed connection
			' itself and closes it again afterwards.
			da = New SqlDataAdapter(cmd)
			da.Fill(ds)
		Catch ex As Exception
			' Clearing the columns is the only failure signal. Callers tell an error apart from an
			' empty result by checking for zero columns.
			ds.Columns.Clear()
		End Try
		Return ds
	End Function
	''' <summary>
	''' wn_tipodata = 1 filters on payment date, and any other value filters on due date. Only
	''' titles with cod_status other than 1 are listed. The sort is always by payment date and then
	''' supplier fantasia, even when filtering by due date.
	''' </summary>
	Function dsPagar_titulos_pagos_datas(wc_registro As String, wn_tipodata As Integer, wd_dtinicio As Date, wd_dtfinal As Date, wn_codfornecedor1 As Integer, wn_codfornecedor2 As Integer) As DataTable
		wd_dtinicio = primeira_hora(wd_dtinicio)
		wd_dtfinal = ultima_hora(wd_dtfinal)
		Dim cn As New SqlConnection
		cn.ConnectionString = string_conexao(wc_registro)

		Dim ds As New DataTable("retorno")

		Dim da As SqlDataAdapter
		Dim cmd As New SqlCommand
		cmd.Connection = cn
		' Only fixed text is concatenated into the SQL, including both IIf branches, so the dates
		' and codes still travel as parameters. Current account and payment method use left joins,
		' so titles without them still appear with null descriptions.
		cmd.CommandText = "select " &
			"cp_titulo.codigo,cp_titulo.cod_nota,cp_titulo.titulo,cp_titulo.cod_local,cp_titulo.dtvencimento,cp_titulo.vloriginal,cp_titulo.vldesconto,cp_titulo.documento,cp_titulo.nparcela,cp_titulo.dtpagamento,cp_titulo.vlpago,cp_titulo.vljuros,cp_titulo.cod_cc,cp_titulo.cod_status," &
			"cp_nota.nota,cp_nota.cod_ccusto,cp_nota.cod_fornecedor,cp_nota.cod_grupo,cp_nota.cod_subgrupo,cp_nota.dtemissao,cp_nota.vlbruto,cp_nota.vldesconto,cp_nota.vlliquido,cp_nota.automatico,cp_nota.obs," &
			"cp_localtitulo.descricao as localtitulo_descricao," &
			"cp_ccusto.descricao as ccusto_descricao," &
			"fornecedor.fantasia as fornecedor_descricao," &
			"cp_grupo.descricao as grupo_descricao," &
			"cp_subgrupo.descricao as subgrupo_descricao," &
			"cp_contacorrente.descricao as contacorrente_descricao, " &
			"cp_formapagto.descricao as formapagamento_descricao, " &
			"cp_statustitulo.descricao as statustitulo_descricao " &
			"from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo left join cp_contacorrente on cp_titulo.cod_cc=cp_contacorrente.codigo left join cp_formapagto on cp_titulo.cod_formapagto=cp_formapagto.codigo inner join cp_statustitulo on cp_titulo.cod_status=cp_statustitulo.codigo " &
			"where cod_status<>1 and " & IIf(wn_tipodata = 1, "dtpagamento >= @pdtinicio and dtpagamento <= @pdtfinal ", "dtvencimento >= @pdtinicio and dtvencimento <= @pdtfinal ") &
			"and cp_nota.cod_fornecedor >= @pcodfornecedor1 and cp_nota.cod_fornecedor <= @pcodfornecedor2 " &
			"order by " & "dtpagamento,fornecedor.fantasia"
		' These parameters match the ones in the open-titles query, so the same date and supplier
		' bounds apply whichever date column IIf chose.
		cmd.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
		cmd.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
		cmd.Parameters.Add("pcodfornecedor1", SqlDbType.Int)
		cmd.Parameters.Add("pcodfornecedor2", SqlDbType.Int)
		cmd.Parameters("pdtinicio").Value = wd_dtinicio
		cmd.Parameters("pdtfinal").Value = wd_dtfinal
		cmd.Parameters("pcodfornecedor1").Value = wn_codfornecedor1
		cmd.Parameters("pcodfornecedor2").Value = wn_codfornecedor2
		Try
			da = New SqlDataAdapter(cmd)
			da.Fill(ds)
		Catch ex As Exception
			ds.Columns.Clear()
		End Try
		' As in the open-titles query, a failed Fill returns the table with no columns rather than
		' raising an error to the caller.
		Return ds
	End Function

End Module
