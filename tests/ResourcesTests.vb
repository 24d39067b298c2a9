''' <summary>
''' Loads a picture and a RIFF sound resource under the default culture and French, then resets the
''' resource culture.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub PicturesAndSoundLoadAlsoUnderAnotherCulture()
        Try
            For Each culture In {Nothing, New Globalization.CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                Assert.IsType(Of Drawing.Bitmap)(My.Resources.旗1)
                Using tada = My.Resources.tada, reader As New IO.BinaryReader(tada)
                    ' RIFF files begin with these four ASCII bytes, confirming real sound data.
                    Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(reader.ReadBytes(4)))
                End Using
            Next
        Finally
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
