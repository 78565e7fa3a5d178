''' <summary>
''' Form class in the Tortato namespace. This file adds no members.
''' </summary>
Class Form1

End Class
