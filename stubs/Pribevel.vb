' Stand-in for the client of the slots host program, which reads the Geiger counter hardware and can't be had here.
' The slots live in a plain text file, line N holding slot N's value (invariant culture); its path comes from
' the environment variable PRIBEVEL_SLOTS, else PribevelSlots.txt in the temp folder.
Namespace Pribevel
    Public Class Slots
        Public Shared Function ReadSlot_NoNan(ByVal Slot As Integer) As Single
            Dim Path As String = Environment.GetEnvironmentVariable("PRIBEVEL_SLOTS")
            If String.IsNullOrEmpty(Path) Then Path = IO.Path.Combine(IO.Path.GetTempPath(), "PribevelSlots.txt")
            If Not IO.File.Exists(Path) Then Return 0
            Dim Lines() As String = IO.File.ReadAllLines(Path)
            Dim Value As Single
            If Slot < 1 OrElse Slot > Lines.Length Then Return 0
            If Not Single.TryParse(Lines(Slot - 1), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Value) OrElse Single.IsNaN(Value) Then Return 0
            Return Value
        End Function
    End Class
End Namespace
