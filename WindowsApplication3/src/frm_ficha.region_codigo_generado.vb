Partial Public Class frm_ficha
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

#End Region

End Class
