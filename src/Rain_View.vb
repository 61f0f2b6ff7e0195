''' <summary>
''' Layout and controls come from the designer partial; this part adds no behaviour.
''' </summary>
Class Rain_View

End Class
