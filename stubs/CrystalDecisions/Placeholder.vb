Module Placeholder
End Module
