' The part the ActiveX control stand-ins share: the designers initialise each one through
' ISupportInitialize and hand it an OcxState, which the stand-ins keep and do not read.
Namespace Global.AxStandIn

    Public MustInherit Class ActiveXControl
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
