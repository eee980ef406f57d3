' Stand-in for the shop's updater (upgrade.exe): the real one fetches the newer CallaLia; this one has nothing to
' fetch, and says so.
Namespace Upgrade
    Module Program
        Sub Main()
            System.Windows.Forms.MessageBox.Show("No newer CallaLia is available from this server.", "upgrade")
        End Sub
    End Module
End Namespace
