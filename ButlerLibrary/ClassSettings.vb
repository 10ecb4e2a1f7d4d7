' Holds a list of users, each a phone number paired with a name, with both strings cut to at most
' 20 characters. Add(Numero, Testo) trims its inputs and stores a new User. The User constructor
' trims again, so users built directly are capped the same way. The Numero and Nome property
' setters do not trim, so values assigned after construction can exceed 20 characters.
Partial Public Class ClassSettings

    ''' <summary>
    ''' Manage the utenti autorizzati for config or sms
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Users
        Inherits List(Of User)

        ''' <summary>
        ''' aggiunge un utente
        ''' </summary>
        ''' <param name="Numero">numero telefono</param>
        ''' <param name="Testo">testo sms</param>
        ''' <remarks></remarks>
        Public Overloads Sub Add(ByVal Numero As String, ByVal Testo As String)

            ' Length is read without a null check, so passing Nothing for either argument throws a
            ' NullReferenceException.
            If Numero.Length > 20 Then
                Numero = Numero.Substring(0, 20)
            End If

            If Testo.Length > 20 Then
                Testo = Testo.Substring(0, 20)
            End If

            ' Testo becomes the user's Nome. A 25-character number is stored as its first 20
            ' characters.
            MyBase.Add(New User(Numero, Testo))

        End Sub

        ''' <summary>
        ''' rappresenta un utente o un numero sms
        ''' </summary>
        ''' <remarks></remarks>
        Public Class User

            Private _Numero As String
            Private _Nome As String

            Public Property Numero() As String
                Get
                    Return _Numero
                End Get
                Set(ByVal value As String)
                    _Numero = value
                End Set
            End Property

            Public Property Nome() As String
                Get
                    Return _Nome
                End Get
                Set(ByVal value As String)
                    _Nome = value
                End Set
            End Property

            ''' <summary>
            ''' With no arguments the user gets an empty number and name. Passing Nothing explicitly
            ''' throws at the Length check.
            ''' </summary>
            Public Sub New(Optional ByVal number As String = "", Optional ByVal name As String = "")

                If number.Length > 20 Then
                    number = number.Substring(0, 20)
                End If

                If name.Length > 20 Then
                    name = name.Substring(0, 20)
                End If

                Me.Numero = number
                Me.Nome = name
            End Sub
        End Class
    End Class
End Class
