Option Strict On
Option Explicit On


Partial Public Class EMR_IPPrescriptions

End Class
