' Holds one export profile's settings twice: working values edited through the properties, and
' original values as last passed to the constructor or written by Save. Each working-value setter
' clears the saved flag. Save finds the profile's Profil element in the reporting settings XML by
' its original name, overwrites its attributes with the working values, writes the file and then
' copies the working values into the originals. HasChanges compares the two sets.
' SetBackToOriginal copies the originals back over the working values. Setting an original value
' changes neither flag, but it moves both the comparison baseline and the lookup key.
Imports System.Xml
Public Class ClassBWProfilExport

#Region "Declarations"
    ' Identifiers
    Private _originalProfilname As String
    Private _originalSQLAnweisung As String
    Private _originaldays As String
    Private _originalFormat As String
    Private _originalPath As String
    ''' <summary>
    ''' Kept as Boolean, while the originalEmail and Email properties expose it as String. Visual
    ''' Basic converts between the two, so "True" becomes True and True is read back as "True".
    ''' </summary>
    Private _originalEmail As Boolean
    Private _originalEmailto As String
    Private _originalEmailAbsender As String
    Private _originalEmailBetreff As String
    Private _originalEmailBody As String
    Private _originalemailfrom As String
    Private _originalemailsmtp As String
    Private _originalemailuser As String
    Private _originalemailPW As String
    Private _originalemailbest As String
    Private _originallastExport As String

    ''' <summary>
    ''' Working values; each matching property setter marks the profile unsaved.
    ''' </summary>
    Private _profilname As String
    Private _SQLAnweisung As String
    Private _days As String
    Private _Format As String
    Private _Path As String
    Private _Email As Boolean
    Private _Emailto As String
    Private _EmailBetreff As String
    Private _EmailBody As String
    Private _emailfrom As String
    Private _EmailAbsender As String
    Private _emailsmtp As String
    Private _emailuser As String
    Private _emailPW As String
    Private _emailbest As String
    ''' <summary>
    ''' Public, so code that assigns this field directly skips setChanged, unlike the lastExport
    ''' property.
    ''' </summary>
    Public _lastExport As String

    ' Status
    Private _saved As Boolean

#End Region


#Region "Constructors"
    ''' <summary>
    ''' Both field sets receive the same arguments, so a new profile starts with HasChanges False
    ''' and IsSaved True.
    ''' </summary>
    Public Sub New(ByVal profilname As String, ByVal SQLAnweisung As String, ByVal days As String, ByVal Format As String, ByVal Pfad As String,
                   ByVal email As Boolean, ByVal emailto As String, ByVal emailBetreff As String, ByVal emailBody As String, ByVal emailfrom As String, ByVal emailAbsender As String,
                   ByVal emailsmtp As String, ByVal emailuser As String, ByVal emailPW As String, ByVal emailbest As String, ByVal lastExport As String)

        _originalProfilname = profilname
        _originalSQLAnweisung = SQLAnweisung
        _originaldays = days
        _originalFormat = Format
        _originalPath = Pfad
        _originalEmail = email
        _originalEmailto = emailto
        _originalEmailBetreff = emailBetreff
        _originalEmailBody = emailBody
        _originalemailfrom = emailfrom
        _originalEmailAbsender = emailAbsender
        _originalemailsmtp = emailsmtp
        _originalemailuser = emailuser
        _originalemailPW = emailPW
        _originalemailbest = emailbest
        _originallastExport = lastExport

        _profilname = profilname
        _SQLAnweisung = SQLAnweisung
        _days = days
        _Format = Format
        _Path = Pfad
        _Email = email
        _Emailto = emailto
        _EmailBetreff = emailBetreff
        _EmailBody = emailBody
        _emailfrom = emailfrom
        _EmailAbsender = emailAbsender
        _emailsmtp = emailsmtp
        _emailuser = emailuser
        _emailPW = emailPW
        _emailbest = emailbest
        _lastExport = lastExport
        _saved = True
    End Sub

    ''' <summary>
    ''' Leaves every string Nothing and _saved False. Save then stops at the name check unless both
    ''' Profilname and OriginalProfilname have been set.
    ''' </summary>
    Public Sub New()
    End Sub
#End Region


#Region "Public Methods"
    ''' <summary>
    ''' Returns True only when the file was written; it returns False when the profile is already
    ''' marked saved, when a name is missing, when no matching element exists or on any exception.
    ''' No return type is declared, so the result comes back as Object.
    ''' </summary>
    Public Function Save(ByVal mitMeldung As Boolean)
        Try
            If Not IsSaved Then
                ' Both names are needed: the original finds the element and the working name
                ' becomes its new profilname attribute. And evaluates both tests.
                If _profilname IsNot Nothing And _originalProfilname IsNot Nothing Then
                    Dim xDocSettings As New XmlDocument
                    ' The file is reloaded on every Save, so only this profile's element is
                    ' changed and the rest of the file is written back as loaded.
                    xDocSettings.Load(My.Settings.conFile_Reporting)

                    Dim xnSettingsRoot As XmlElement = Nothing
                    ' Matches on the profilname attribute under Settings/Profile/Profil; the first
                    ' match is used.
                    For Each xnProfil As XmlElement In xDocSettings.SelectNodes("//Settings/Profile/Profil")
                        If xnProfil.HasAttribute("profilname") AndAlso xnProfil.GetAttribute("profilname") = _originalProfilname Then
                            xnSettingsRoot = xnProfil
                            Exit For
                        End If
                    Next
                    ' No element carries the original name: nothing is written, no message is
                    ' shown and _saved stays False.
                    If xnSettingsRoot Is Nothing Then
                        Return False
                    Else
                        ' Each attribute must already exist on the element; a missing one makes
                        ' Attributes(...) return Nothing, the assignment throws, the catch below
                        ' handles it, and the file is not saved because the throw happens before
                        ' Save.
                        xnSettingsRoot.Attributes("profilname").Value = _profilname
                        xnSettingsRoot.Attributes("sqlanweisung").Value = _SQLAnweisung
                        xnSettingsRoot.Attributes("days").Value = _days
                        xnSettingsRoot.Attributes("format").Value = _Format
                        xnSettingsRoot.Attributes("path").Value = _Path
                        ' The Boolean is converted to its string form, "True" or "False".
                        xnSettingsRoot.Attributes("email").Value = _Email
                        xnSettingsRoot.Attributes("emailto").Value = _Emailto
                        xnSettingsRoot.Attributes("emailBetreff").Value = _EmailBetreff
                        xnSettingsRoot.Attributes("emailBody").Value = _EmailBody
                        xnSettingsRoot.Attributes("emailfrom").Value = _emailfrom
                        xnSettingsRoot.Attributes("emailabsender").Value = _EmailAbsender
                        xnSettingsRoot.Attributes("emailsmtp").Value = _emailsmtp
                        xnSettingsRoot.Attributes("emailuser").Value = _emailuser
                        xnSettingsRoot.Attributes("emailPW").Value = _emailPW
                        xnSettingsRoot.Attributes("emailbest").Value = _emailbest
                        xnSettingsRoot.Attributes("lastExport").Value = _lastExport
                        xDocSettings.Save(My.Settings.conFile_Reporting)

                        ' Only once the file is written do the originals take the saved values. That
                        ' way the success message and the next lookup use the new name, and a failed
                        ' write leaves the originals as they were.
                        _originalProfilname = _profilname
                        _originalSQLAnweisung = _SQLAnweisung
                        _originaldays = _days
                        _originalFormat = _Format
                        _originalPath = _Path
                        _originalEmail = _Email
                        _originalEmailto = _Emailto
                        _originalEmailBetreff = _EmailBetreff
                        _originalEmailBody = _EmailBody
                        _originalemailfrom = _emailfrom
                        _originalEmailAbsender = _EmailAbsender
                        _originalemailsmtp = _emailsmtp
                        _originalemailuser = _emailuser
                        _originalemailPW = _emailPW
                        _originalemailbest = _emailbest
                        _originallastExport = _lastExport
                        _saved = True

                        If mitMeldung Then MsgBox("Das Profil '" & _originalProfilname & "' wurde erfolgreich gespeichert.", MsgBoxStyle.Information, "Profil gespeichert")

                        Return True
                    End If
                Else
                    If mitMeldung Then MsgBox("Es wurde kein Profilname für das Profil definiert.", MsgBoxStyle.Information, "Profil konnte nicht gespeichert werden")

                    Return False
                End If
            Else
                ' Already marked saved: nothing is written and no message is shown.
                Return False
            End If

        Catch ex As Exception
            ' Shown whatever mitMeldung says.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern eines Profils")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' _saved is left as it was. Afterwards HasChanges is False, but IsSaved stays False until
    ''' setSaved or a Save.
    ''' </summary>
    Public Sub SetBackToOriginal()
        _profilname = _originalProfilname
        _SQLAnweisung = _originalSQLAnweisung
        _days = _originaldays
        _Format = _originalFormat
        _Path = _originalPath
        _Email = _originalEmail
        _Emailto = _originalEmailto
        _EmailBetreff = _originalEmailBetreff
        _EmailBody = _originalEmailBody
        _emailfrom = _originalemailfrom
        _EmailAbsender = _originalEmailAbsender
        _emailsmtp = _originalemailsmtp
        _emailuser = _originalemailuser
        _emailPW = _originalemailPW
        _emailbest = _originalemailbest
        _lastExport = _originallastExport
    End Sub

    ''' <summary>
    ''' Only sets the flag; nothing checks whether a value really differs.
    ''' </summary>
    Public Sub setChanged()
        _saved = False
    End Sub

    ''' <summary>
    ''' Marks the profile saved without writing anything, so a following Save writes nothing until a
    ''' setter clears the flag again.
    ''' </summary>
    Public Sub setSaved()
        _saved = True
    End Sub

#End Region 'Public Methods

#Region "Properties"
    ''' <summary>
    ''' Independent of _saved: compares each working field with its original. Visual Basic string =
    ''' treats Nothing and "" as equal, so a field changed from Nothing to "" counts as unchanged.
    ''' And evaluates every comparison.
    ''' </summary>
    Public ReadOnly Property HasChanges() As Boolean
        Get
            If _profilname = _originalProfilname And _days = _originaldays And _Format = _originalFormat And
                _Path = _originalPath And
                _SQLAnweisung = _originalSQLAnweisung And
                 _Email = _originalEmail And
                 _EmailAbsender = _originalEmailAbsender And
                 _Emailto = _originalEmailto And
                 _EmailBetreff = _originalEmailBetreff And
                 _EmailBody = _originalEmailBody And
                 _emailfrom = _originalemailfrom And
                 _emailsmtp = _originalemailsmtp And
                 _emailuser = _originalemailuser And
                 _emailPW = _originalemailPW And
                 _emailbest = _originalemailbest And
                 _lastExport = _originallastExport Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Public ReadOnly Property IsSaved() As Boolean
        Get
            Return _saved
        End Get
    End Property

    ''' <summary>
    ''' The setter leaves _saved alone, but it changes the name Save looks up. For example,
    ''' assigning "B" makes the next Save update the element named "B".
    ''' </summary>
    Public Property OriginalProfilname() As String
        Get
            Return _originalProfilname
        End Get
        Set(ByVal Value As String)
            _originalProfilname = Value
        End Set
    End Property
    ''' <summary>
    ''' Any assignment clears _saved, even one with the same value. Assigning the current name gives
    ''' IsSaved False while HasChanges stays False.
    ''' </summary>
    Public Property Profilname() As String
        Get
            Return _profilname
        End Get
        Set(ByVal Value As String)
            _profilname = Value
            setChanged()
        End Set
    End Property

    Public Property OriginalvSQL_Anweisung() As String
        Get
            Return _originalSQLAnweisung
        End Get
        Set(ByVal Value As String)
            _originalSQLAnweisung = Value
        End Set
    End Property
    Public Property vSQL_Anweisung() As String
        Get
            Return _SQLAnweisung
        End Get
        Set(ByVal Value As String)
            _SQLAnweisung = Value
            setChanged()
        End Set
    End Property
    Public Property originaldays() As String
        Get
            Return _originaldays
        End Get
        Set(ByVal Value As String)
            _originaldays = Value
        End Set
    End Property
    Public Property Days() As String
        Get
            Return _days
        End Get
        Set(ByVal Value As String)
            _days = Value
            setChanged()
        End Set
    End Property

    Public Property originalFormat() As String
        Get
            Return _originalFormat
        End Get
        Set(ByVal Value As String)
            _originalFormat = Value
        End Set
    End Property

    Public Property Format() As String
        Get
            Return _Format
        End Get
        Set(ByVal Value As String)
            _Format = Value
            setChanged()
        End Set
    End Property

    Public Property originalpath() As String
        Get
            Return _originalPath
        End Get
        Set(ByVal Value As String)
            _originalPath = Value
        End Set
    End Property

    Public Property Path() As String
        Get
            Return _Path
        End Get
        Set(ByVal Value As String)
            _Path = Value
            setChanged()
        End Set
    End Property

    ''' <summary>
    ''' Exposes the Boolean _originalEmail as a String, converted both ways by Visual Basic.
    ''' </summary>
    Public Property originalEmail() As String
        Get
            Return _originalEmail
        End Get
        Set(ByVal Value As String)
            _originalEmail = Value

        End Set
    End Property


    ''' <summary>
    ''' Same String-to-Boolean conversion as originalEmail, and the setter marks the profile
    ''' unsaved.
    ''' </summary>
    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal Value As String)
            _Email = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailabsender() As String
        Get
            Return _originalEmailAbsender
        End Get
        Set(ByVal Value As String)
            _originalEmailAbsender = Value
        End Set
    End Property
    Public Property EmailAbsender() As String
        Get
            Return _EmailAbsender
        End Get
        Set(ByVal Value As String)
            _EmailAbsender = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailto() As String
        Get
            Return _originalEmailto
        End Get
        Set(ByVal Value As String)
            _originalEmailto = Value
        End Set
    End Property
    Public Property Emailto() As String
        Get
            Return _Emailto
        End Get
        Set(ByVal Value As String)
            _Emailto = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailBetreff() As String
        Get
            Return _originalEmailBetreff
        End Get
        Set(ByVal Value As String)
            _originalEmailBetreff = Value
        End Set
    End Property
    Public Property EmailBetreff() As String
        Get
            Return _EmailBetreff
        End Get
        Set(ByVal Value As String)
            _EmailBetreff = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailBody() As String
        Get
            Return _originalEmailBody
        End Get
        Set(ByVal Value As String)
            _originalEmailBody = Value
        End Set
    End Property
    Public Property EmailBody() As String
        Get
            Return _EmailBody
        End Get
        Set(ByVal Value As String)
            _EmailBody = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailfrom() As String
        Get
            Return _originalemailfrom
        End Get
        Set(ByVal Value As String)
            _originalemailfrom = Value
        End Set
    End Property

    Public Property Emailfrom() As String
        Get
            Return _emailfrom
        End Get
        Set(ByVal Value As String)
            _emailfrom = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailSMTP() As String
        Get
            Return _originalemailsmtp
        End Get
        Set(ByVal Value As String)
            _originalemailsmtp = Value
        End Set
    End Property

    Public Property EmailSMTP() As String
        Get
            Return _emailsmtp
        End Get
        Set(ByVal Value As String)
            _emailsmtp = Value
            setChanged()
        End Set
    End Property


    Public Property originalEmailUser() As String
        Get
            Return _originalemailuser
        End Get
        Set(ByVal Value As String)
            _originalemailuser = Value
        End Set
    End Property

    Public Property EmailUser() As String
        Get
            Return _emailuser
        End Get
        Set(ByVal Value As String)
            _emailuser = Value
            setChanged()
        End Set
    End Property

    ''' <summary>
    ''' The password is held and written to the settings file as plain text, in the emailPW
    ''' attribute.
    ''' </summary>
    Public Property originalEmailPW() As String
        Get
            Return _originalemailPW
        End Get
        Set(ByVal Value As String)
            _originalemailPW = Value
        End Set
    End Property

    Public Property EmailPW() As String
        Get
            Return _emailPW
        End Get
        Set(ByVal Value As String)
            _emailPW = Value
            setChanged()
        End Set
    End Property

    Public Property originalEmailBest() As String
        Get
            Return _originalemailbest
        End Get
        Set(ByVal Value As String)
            _originalemailbest = Value
        End Set
    End Property

    Public Property emailbest() As String
        Get
            Return _emailbest
        End Get
        Set(ByVal Value As String)
            _emailbest = Value
            setChanged()
        End Set
    End Property

    ''' <summary>
    ''' Setting the last export time marks the profile unsaved, so the new value reaches the file
    ''' only through a later Save.
    ''' </summary>
    Public Property lastExport() As String
        Get
            Return _lastExport
        End Get
        Set(ByVal Value As String)
            _lastExport = Value
            setChanged()
        End Set
    End Property
#End Region 'Properties
End Class
