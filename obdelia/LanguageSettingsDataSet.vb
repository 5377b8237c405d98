Partial Class LanguageSettingsDataSet
End Class
