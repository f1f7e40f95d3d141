''' <summary>
''' The non-modal "Saving... / Save successful" popup: the caller sets lblMessage, shows the form
''' and one of pctSaving and pctSaveSucces, lets it paint (DoEvents, Refresh) and hides it again.
''' </summary>
Public Class frmMessage

End Class
