''' <summary>
''' Carries one user's contact, survey and activation details as settable string properties, each
''' starting as an empty string rather than Nothing.
''' </summary>
public class UserDetailsBean
    public property fullName as String=""
    public property mobile as String=""
    public property email as String=""
    public property address as String=""
    public property howDidYouKnow as String=""
    public property examsYouArePreparing as String=""
    public property userSystemId as String=""
    ''' <summary>
    ''' Dates and the activation flag are kept as plain text, so no format or value is checked here.
    ''' </summary>
    public property dateWhenUserInstalled as String=""
    public property activated as String=""
    public property validTill as String=""
    public property activatedOn as String=""
End Class
