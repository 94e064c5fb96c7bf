' Returns the load factor for other actions, chosen by the form's norm and load case; two form
' fields hold the factors and are zeroed afterwards.
Imports Microsoft.VisualBasic.PowerPacks

Partial Friend Class Form5
    Inherits System.Windows.Forms.Form

    Public Function LastfaktorAndere(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) As Double

        ' An unlisted norm sets neither field, so the result is whatever they already hold.
        Select Case vNorm
            Case "SIA"

                If FaktorLastfall = "Tragsicherheit" Then
                    vLeiteinw = 1.5
                    vBegleiteinw = 1
                Else
                    vLeiteinw = 1
                    vBegleiteinw = 1
                End If

            ' Example: EN_D under Tragsicherheit returns 1.5 for accompanying actions, where SIA
            ' returns 1.
            Case "EN_D", "EN_UK", "EN_F"

                If FaktorLastfall = "Tragsicherheit" Then
                    vLeiteinw = 1.5
                    vBegleiteinw = 1.5
                Else
                    vLeiteinw = 1
                    vBegleiteinw = 1
                End If
        End Select

        If Leiteinwirkung = True Then
            LastfaktorAndere = vLeiteinw
        Else
            LastfaktorAndere = vBegleiteinw

        End If

        ' Zeroing after each call leaves the fields holding no factor from this call.
        vLeiteinw = 0
        vBegleiteinw = 0

    End Function

End Class
