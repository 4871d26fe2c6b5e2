''' <summary>
''' Builds one VarApp.Applicazione and, in a single test, checks that its identity text fields are
''' filled, its images and icon are set, and its icon is not a plain form's default.
''' </summary>
Public Class ApplicazioneTest

    <Fact>
    Public Sub NuovaApplicazioneHaIdentitaEImmagini()
        Using app As New VarApp.Applicazione()
            For Each campo As String In {app.versione, app.nome_applicazione, app.nome_produttore, app.indirizzo_produttore,
                                        app.web_produttore, app.mail_produttore, app.telefono, app.fax, app.licenza}
                Assert.False(String.IsNullOrEmpty(campo))
            Next
            ' Typed as Object so the images and the Icon share one null check.
            For Each immagine As Object In {app.highligt, app.highligt_ecu, app.highligt_int, app.highligt_petrol, app.highligt_rail,
                                           app.highligt_reduc, app.highligt_sl, app.micrologo, app.LogoProd.Image, app.BackgroundImage, app.Icon}
                Assert.NotNull(immagine)
            Next
            Using senzaIcona As New System.Windows.Forms.Form()
                Assert.NotSame(senzaIcona.Icon, app.Icon)
            End Using
        End Using
    End Sub

End Class
