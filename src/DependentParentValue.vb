' Holds a string-to-string dictionary together with the ucControlCommon it belongs to; both are
' plain settable properties without checks.
Option Strict On
Option Explicit On

Public Class DependentParentValue
    Private _parentControl As ucControlCommon
    Property values() As IDictionary(Of String, String)

    Property parentControl() As ucControlCommon
        Get
            Return _parentControl
        End Get
        Set(ByVal value As ucControlCommon)
            _parentControl = value
        End Set
    End Property
End Class
