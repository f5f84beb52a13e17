''' <summary>
''' Contract for a type that sets its own check type through one parameterless SetCheckType call.
''' </summary>
Public Interface IDtCheckable

    Sub SetCheckType()

End Interface
