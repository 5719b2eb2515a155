' Extends Transaction with a nested TransactionStateEx holding the EnteredInError constant, 3.
Partial Public Class Transaction

    Partial Class TransactionStateEx
        Public Const EnteredInError As Integer = 3
    End Class

End Class
