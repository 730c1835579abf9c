Imports CommonShip
Imports DbCode

''' <summary>
''' The front end's address entry: a contact shown for editing, saved to the Contacts table of the
''' store's database on OK.
''' </summary>
Public Module _AddressEntry

    ''' <summary>
    ''' Shows the AddressEntry form for contact: path2db is the store's database (its Contacts and
    ''' CountryLookup tables), path2zip the zip code database, frmprops the host's form settings (read
    ''' late-bound: Caption). True when OK saved the contact (added when its ContactID is 0, else
    ''' updated); contact then holds what was saved, with its ContactID. Cancel returns False and
    ''' leaves contact as it was (but for what an OK that failed to save wrote into it).
    ''' </summary>
    Public Function AddressEntry_ShowForm(ByVal frmprops As Object, ByVal path2db As String, ByVal path2zip As String, ByRef contact As _baseContact) As Boolean
        Dim returnvalue As Boolean = False
        Try
            RaldeViaDb.path2db = path2db
            ZipCodesDb.path2db = path2zip
            AddressEntry.frmprops = frmprops
            AddressEntry.contact = contact
            returnvalue = (DialogResult.OK = AddressEntry.ShowDialog())
            AddressEntry.Dispose()
        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex, "Failed to open the Address Entry form...", "")
        End Try
        Return returnvalue
    End Function

End Module
