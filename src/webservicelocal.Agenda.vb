Partial Module webservicelocal

    Function frmAgenda_incluir(wc_registro As String, tbAgenda As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbReturn As New dsRetornoWeb.retornoDataTable
        tbReturn.Rows.Add()
        tbReturn.Rows(0).Item("mensagem") = ""
        tbReturn.Rows(0).Item("vf") = False
        tbReturn.Rows(0).Item("codigo") = 0

        Dim cmButtons As New SqlClient.SqlCommand
        cmButtons.Connection = cn
        cmButtons.CommandText = "insert into Appointments (Type,StartDate,EndDate,AllDay,Subject,Location,Description,Status,Label,ResourceID,ResourceIDs,ReminderInfo,RecurrenceInfo,TimeZoneId,CustomField1) values (@pType,@pStartDate,@pEndDate,@pAllDay,@pSubject,@pLocation,@pDescription,@pStatus,@pLabel,@pResourceID,@pResourceIDs,@pReminderInfo,@pRecurrenceInfo,@pTimeZoneId,@pCustomField1); select SCOPE_IDENTITY()"
        cmButtons.Parameters.Add("pType", SqlDbType.Int)
        cmButtons.Parameters.Add("pStartDate", SqlDbType.SmallDateTime)
        cmButtons.Parameters.Add("pEndDate", SqlDbType.SmallDateTime)
        cmButtons.Parameters.Add("pAllDay", SqlDbType.Bit)
        cmButtons.Parameters.Add("pSubject", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pLocation", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pDescription", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pStatus", SqlDbType.Int)
        cmButtons.Parameters.Add("pLabel", SqlDbType.Int)
        cmButtons.Parameters.Add("pResourceID", SqlDbType.Int)
        cmButtons.Parameters.Add("pResourceIDs", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pReminderInfo", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pRecurrenceInfo", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pTimeZoneId", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pCustomField1", SqlDbType.VarChar)

        With tbAgenda.Rows(0)
            cmButtons.Parameters("pType").Value = .Item("Type")
            cmButtons.Parameters("pStartDate").Value = .Item("StartDate")
            cmButtons.Parameters("pEndDate").Value = .Item("EndDate")
            cmButtons.Parameters("pAllDay").Value = .Item("AllDay")
            cmButtons.Parameters("pSubject").Value = .Item("Subject")
            cmButtons.Parameters("pLocation").Value = .Item("Location")
            cmButtons.Parameters("pDescription").Value = .Item("Description")
            cmButtons.Parameters("pStatus").Value = .Item("Status")
            cmButtons.Parameters("pLabel").Value = .Item("Label")
            cmButtons.Parameters("pResourceID").Value = .Item("ResourceID")
            cmButtons.Parameters("pResourceIDs").Value = .Item("ResourceIDs")
            cmButtons.Parameters("pReminderInfo").Value = .Item("ReminderInfo")
            cmButtons.Parameters("pRecurrenceInfo").Value = .Item("RecurrenceInfo")
            cmButtons.Parameters("pTimeZoneId").Value = .Item("TimeZoneId")
            cmButtons.Parameters("pCustomField1").Value = .Item("CustomField1")
        End With

        Dim wn_codigo As Integer = 0

        Dim transaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            transaction = cn.BeginTransaction()

            cmButtons.Transaction = transaction

        Catch ex As Exception
            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbReturn.Rows(0).Item("vf") = False
            tbReturn.Rows(0).Item("codigo") = 0
            Return tbReturn
        End Try

        Try

            wn_codigo = CInt(cmButtons.ExecuteScalar())

            transaction.Commit()

            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = ""
            tbReturn.Rows(0).Item("vf") = True
            tbReturn.Rows(0).Item("codigo") = wn_codigo

        Catch ex As Exception

            Try

                transaction.Rollback()

                fechar_cn(cn)

                tbReturn.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbReturn.Rows(0).Item("vf") = False
                tbReturn.Rows(0).Item("codigo") = 0

            Catch exx As Exception
                fechar_cn(cn)
                tbReturn.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbReturn.Rows(0).Item("vf") = False
                tbReturn.Rows(0).Item("codigo") = 0
            End Try
        End Try

        Return tbReturn
    End Function

    Function frmAgenda_alterar(wc_registro As String, tbAgenda As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbReturn As New dsRetornoWeb.retornoDataTable
        tbReturn.Rows.Add()
        tbReturn.Rows(0).Item("mensagem") = ""
        tbReturn.Rows(0).Item("vf") = False

        Dim cmButtons As New SqlClient.SqlCommand
        cmButtons.Connection = cn
        cmButtons.CommandText = "update Appointments set Type=@pType,StartDate=@pStartDate,EndDate=@pEndDate,AllDay=@pAllDay,Subject=@pSubject,Location=@pLocation,Description=@pDescription,Status=@pStatus,Label=@pLabel,ResourceID=@pResourceID,ResourceIDs=@pResourceIDs,ReminderInfo=@pReminderInfo,RecurrenceInfo=@pRecurrenceInfo,TimeZoneId=@pTimeZoneId,CustomField1=@pCustomField1 where UniqueID=@pUniqueID"
        cmButtons.Parameters.Add("pType", SqlDbType.Int)
        cmButtons.Parameters.Add("pStartDate", SqlDbType.SmallDateTime)
        cmButtons.Parameters.Add("pEndDate", SqlDbType.SmallDateTime)
        cmButtons.Parameters.Add("pAllDay", SqlDbType.Bit)
        cmButtons.Parameters.Add("pSubject", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pLocation", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pDescription", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pStatus", SqlDbType.Int)
        cmButtons.Parameters.Add("pLabel", SqlDbType.Int)
        cmButtons.Parameters.Add("pResourceID", SqlDbType.Int)
        cmButtons.Parameters.Add("pResourceIDs", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pReminderInfo", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pRecurrenceInfo", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pTimeZoneId", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pCustomField1", SqlDbType.VarChar)
        cmButtons.Parameters.Add("pUniqueID", SqlDbType.Int)

        Dim transaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            transaction = cn.BeginTransaction()

            cmButtons.Transaction = transaction

        Catch ex As Exception
            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbReturn.Rows(0).Item("vf") = False
            Return tbReturn
        End Try

        Dim n As Integer

        Try

            For n = 0 To tbAgenda.Rows.Count - 1
                With tbAgenda.Rows(n)
                    cmButtons.Parameters("pType").Value = .Item("Type")
                    cmButtons.Parameters("pStartDate").Value = .Item("StartDate")
                    cmButtons.Parameters("pEndDate").Value = .Item("EndDate")
                    cmButtons.Parameters("pAllDay").Value = .Item("AllDay")
                    cmButtons.Parameters("pSubject").Value = .Item("Subject")
                    cmButtons.Parameters("pLocation").Value = .Item("Location")
                    cmButtons.Parameters("pDescription").Value = .Item("Description")
                    cmButtons.Parameters("pStatus").Value = .Item("Status")
                    cmButtons.Parameters("pLabel").Value = .Item("Label")
                    cmButtons.Parameters("pResourceID").Value = .Item("ResourceID")
                    cmButtons.Parameters("pResourceIDs").Value = .Item("ResourceIDs")
                    cmButtons.Parameters("pReminderInfo").Value = .Item("ReminderInfo")
                    cmButtons.Parameters("pRecurrenceInfo").Value = .Item("RecurrenceInfo")
                    cmButtons.Parameters("pTimeZoneId").Value = .Item("TimeZoneId")
                    cmButtons.Parameters("pCustomField1").Value = .Item("CustomField1")

                    cmButtons.Parameters("pUniqueID").Value = .Item("UniqueID")

                    cmButtons.ExecuteNonQuery()
                End With
            Next

            transaction.Commit()

            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = ""
            tbReturn.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try

                transaction.Rollback()

                fechar_cn(cn)

                tbReturn.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbReturn.Rows(0).Item("vf") = False

            Catch exx As Exception
                fechar_cn(cn)
                tbReturn.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbReturn.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbReturn
    End Function

    Function frmAgenda_excluir(wc_registro As String, tbAgenda As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbReturn As New dsRetornoWeb.retornoDataTable
        tbReturn.Rows.Add()
        tbReturn.Rows(0).Item("mensagem") = ""
        tbReturn.Rows(0).Item("vf") = False

        Dim cmButtons As New SqlClient.SqlCommand
        cmButtons.Connection = cn
        cmButtons.CommandText = "delete from Appointments where UniqueID=@pUniqueID"
        cmButtons.Parameters.Add("pUniqueID", SqlDbType.Int)

        Dim transaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            transaction = cn.BeginTransaction()

            cmButtons.Transaction = transaction

        Catch ex As Exception
            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbReturn.Rows(0).Item("vf") = False
            Return tbReturn
        End Try

        Dim n As Integer

        Try

            For n = 0 To tbAgenda.Rows.Count - 1
                With tbAgenda.Rows(n)
                    cmButtons.Parameters("pUniqueID").Value = .Item("uniqueID")

                    cmButtons.ExecuteNonQuery()
                End With
            Next

            transaction.Commit()

            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = ""
            tbReturn.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try

                transaction.Rollback()

                fechar_cn(cn)

                tbReturn.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbReturn.Rows(0).Item("vf") = False

            Catch exx As Exception
                fechar_cn(cn)
                tbReturn.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbReturn.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbReturn
    End Function

    Function frmAgenda_definirvisual(wc_registro As String, wn_codusuario As Integer, wn_visual As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbReturn As New dsRetornoWeb.retornoDataTable
        tbReturn.Rows.Add()
        tbReturn.Rows(0).Item("mensagem") = ""
        tbReturn.Rows(0).Item("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update usuarios set agenda_visual=@pagenda_visual where codigo=@pcodigo"
        cm.Parameters.Add("pagenda_visual", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pagenda_visual").Value = wn_visual
        cm.Parameters("pcodigo").Value = wn_codusuario

        Dim transaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            transaction = cn.BeginTransaction()

            cm.Transaction = transaction

        Catch ex As Exception
            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbReturn.Rows(0).Item("vf") = False
            Return tbReturn
        End Try

        Try

            cm.ExecuteNonQuery()

            transaction.Commit()

            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = ""
            tbReturn.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try

                transaction.Rollback()

                fechar_cn(cn)

                tbReturn.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbReturn.Rows(0).Item("vf") = False

            Catch exx As Exception
                fechar_cn(cn)
                tbReturn.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbReturn.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbReturn
    End Function

    Function frmAgenda_definirhorario(wc_registro As String, wn_codusuario As Integer, wn_horario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbReturn As New dsRetornoWeb.retornoDataTable
        tbReturn.Rows.Add()
        tbReturn.Rows(0).Item("mensagem") = ""
        tbReturn.Rows(0).Item("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update usuarios set agenda_horario=@pagenda_horario where codigo=@pcodigo"
        cm.Parameters.Add("pagenda_horario", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pagenda_horario").Value = wn_horario
        cm.Parameters("pcodigo").Value = wn_codusuario

        Dim transaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            transaction = cn.BeginTransaction()

            cm.Transaction = transaction

        Catch ex As Exception
            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbReturn.Rows(0).Item("vf") = False
            Return tbReturn
        End Try

        Try

            cm.ExecuteNonQuery()

            transaction.Commit()

            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = ""
            tbReturn.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try

                transaction.Rollback()

                fechar_cn(cn)

                tbReturn.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbReturn.Rows(0).Item("vf") = False

            Catch exx As Exception
                fechar_cn(cn)
                tbReturn.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbReturn.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbReturn
    End Function

    Function frmAgenda_carregar_usuario_data(wc_registro As String, wn_usuario As Integer, wd_inicio As DateTime, wd_final As DateTime) As DataSet
        wd_inicio = primeira_hora(wd_inicio)
        wd_final = ultima_hora(wd_final)

        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet

        criar_tabela("Appointments", ds)
        criar_tabela("agenda_usuario", ds)

        Dim cmlista As New SqlClient.SqlCommand
        cmlista.Connection = cn
        cmlista.CommandText = "select * from Appointments where StartDate>=@pInicio and StartDate<=@pFinal and ResourceID=@pResourceID"
        cmlista.Parameters.Add("pInicio", SqlDbType.SmallDateTime)
        cmlista.Parameters.Add("pFinal", SqlDbType.SmallDateTime)
        cmlista.Parameters.Add("pResourceID", SqlDbType.Int)
        cmlista.Parameters("pInicio").Value = wd_inicio
        cmlista.Parameters("pFinal").Value = wd_final
        cmlista.Parameters("pResourceID").Value = wn_usuario

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select * from usuarios where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_usuario

        Try
            Dim da As New SqlClient.SqlDataAdapter(cmlista)
            da.Fill(ds.Tables("Appointments"))

            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(ds.Tables("agenda_usuario"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

    Function frmAgenda_carregar_usuario_liberados(wc_registro As String, wn_usuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("usuarios")

        Dim cmlista As New SqlClient.SqlCommand
        cmlista.Connection = cn
        cmlista.CommandText = "SELECT usuarios.codigo,usuarios.nome,usuarios.agenda_visual FROM agenda_usuario inner join usuarios on agenda_usuario.codpai=usuarios.codigo where codfilho=@pcodfilho order by usuarios.nome"
        cmlista.Parameters.Add("pcodfilho", SqlDbType.Int)
        cmlista.Parameters("pcodfilho").Value = wn_usuario

        Try
            Dim da As New SqlClient.SqlDataAdapter(cmlista)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

    Function frmAgenda_liberaracesso(wc_registro As String, wn_codpai As Integer, tbUsuarios As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbReturn As New dsRetornoWeb.retornoDataTable
        tbReturn.Rows.Add()
        tbReturn.Rows(0).Item("mensagem") = ""
        tbReturn.Rows(0).Item("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "delete from agenda_usuario where codpai=@pcodpai"
        cm.Parameters.Add("pcodpai", SqlDbType.Int)
        cm.Parameters("pcodpai").Value = wn_codpai

        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "insert into agenda_usuario (codpai,codfilho) values (@pcodpai,@pcodfilho)"
        cm2.Parameters.Add("pcodpai", SqlDbType.Int)
        cm2.Parameters.Add("pcodfilho", SqlDbType.Int)
        cm2.Parameters("pcodpai").Value = wn_codpai

        Dim transaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)

            transaction = cn.BeginTransaction()

            cm2.Transaction = transaction
            cm.Transaction = transaction

        Catch ex As Exception
            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbReturn.Rows(0).Item("vf") = False
            Return tbReturn
        End Try

        Dim n As Integer

        Try

            cm.ExecuteNonQuery()

            For n = 0 To tbUsuarios.Rows.Count - 1
                With tbUsuarios.Rows(n)
                    cm2.Parameters("pcodfilho").Value = .Item("codfilho")
                    cm2.ExecuteNonQuery()
                End With
            Next

            transaction.Commit()

            fechar_cn(cn)

            tbReturn.Rows(0).Item("mensagem") = ""
            tbReturn.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try

                transaction.Rollback()

                fechar_cn(cn)

                tbReturn.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbReturn.Rows(0).Item("vf") = False

            Catch exx As Exception
                fechar_cn(cn)
                tbReturn.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbReturn.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbReturn
    End Function
End Module
