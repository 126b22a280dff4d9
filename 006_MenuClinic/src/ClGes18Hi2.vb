' Declares an empty public class ClGes18Hi2 with no fields or methods.
Option Strict Off
Option Explicit On

Public Class ClGes18Hi2

End Class
