Partial Class DT_Cuentas_Por_Pagar
    Partial Class TB_DOCUMENTOS_DETRACCIONDataTable

    End Class

    Partial Class TB_CHEQUE_RECIBODataTable

    End Class

End Class
