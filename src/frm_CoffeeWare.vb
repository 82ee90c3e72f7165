Public Class frm_CoffeeWare

End Class
