' Checks that the My.Resources module of src/App.vbproj returns each of its eleven sounds as a wave file.
Module ResourcesTest
    Function Main() As Integer
        Dim sounds As Byte()() = {My.Resources.hit1, My.Resources.hit4, My.Resources.idle0, My.Resources.LAZER,
            My.Resources.lightsaber_01, My.Resources.lightsaber_02, My.Resources.lightsaber_03,
            My.Resources.strike1, My.Resources.strike2, My.Resources.swing5, My.Resources.swing7}
        Dim failed As Integer = 0
        For Each sound As Byte() In sounds
            If sound Is Nothing OrElse Text.Encoding.ASCII.GetString(sound, 0, 4) <> "RIFF" Then failed += 1
        Next
        Console.WriteLine("{0} of {1} sounds are wave files", sounds.Length - failed, sounds.Length)
        Return If(failed = 0, 0, 1)
    End Function
End Module
