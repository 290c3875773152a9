Module PlaceholderTemp
End Module
