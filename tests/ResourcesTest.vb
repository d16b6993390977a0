''' <summary>
''' Checks that each embedded resource holds content of its kind under both the default and the
''' fr-FR culture: images have a positive size, sounds carry a RIFF/WAVE header, and text and byte
''' resources decode to the expected strings.
''' </summary>
Public Class ResourcesTest

    <Fact>
    Public Sub EveryResourceHasTheValueOfItsKind()
        Try
            ' Nothing lets the current UI culture drive lookup, while fr-FR must give the same
            ' values, so any localized override of these resources would fail the test.
            For Each culture In {Nothing, New Globalization.CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                For Each image In {My.Resources.Critical, My.Resources.Exlamation, My.Resources.Info,
                                   My.Resources.Question, My.Resources.Reinstall, My.Resources.Uninstall}
                    Assert.True(image.Width > 0 AndAlso image.Height > 0)
                Next
                For Each sound In {My.Resources.Critical_sound, My.Resources.Exlamation_sound,
                                   My.Resources.Help_sound, My.Resources.Information_sound}
                    Dim header(11) As Byte
                    ' A WAV file begins with "RIFF", a four-byte size, then "WAVE", so the first
                    ' 12 bytes hold both tags.
                    sound.Read(header, 0, 12)
                    Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header, 0, 4))
                    Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(header, 8, 4))
                Next
                Assert.Equal("English", Text.Encoding.UTF8.GetString(My.Resources.English))
                Assert.Equal("Français", Text.Encoding.UTF8.GetString(My.Resources.Français))
                Assert.Equal("Norsk", Text.Encoding.UTF8.GetString(My.Resources.Norsk))
                Assert.StartsWith("Stand-in for the executable", Text.Encoding.UTF8.GetString(My.Resources.Go__ExtractIcons))
                Assert.StartsWith("Stand-in for Interop.IWshRuntimeLibrary.dll", Text.Encoding.UTF8.GetString(My.Resources.Interop_IWshRuntimeLibrary))
                Assert.Equal("Go! ExtractIcons.exe", My.Resources.Go__ExtractIcons_exe)
                Assert.Equal("Go! ExtractIcons", My.Resources.Go__ExtractIcons1)
            Next
        Finally
            ' Culture is shared static state, and resetting it keeps later tests from running
            ' under fr-FR.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
