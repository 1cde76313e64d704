''' <summary>
''' Friend class with no members, so it holds no state and does nothing.
''' </summary>
Friend Class ColorManager

End Class
