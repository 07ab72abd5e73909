''' <summary>
''' Empty class; FormDaysAway sets its title and LabelError, shows it, then closes it on a timer
''' tick.
''' </summary>
Public Class FormError


End Class
