' Stand-in for the Active Directory domains and remote hosts that heartbeat validation scripts
' check accounts on (none can be had here). Run as the product runs a validation script: a separate
' process given the script name, the domain or host, the user name and optionally a privileged
' account's user name as arguments, and the passwords (the account's, then the privileged
' account's) on standard input. It checks them against the accounts that accounts.txt lists for
' each domain or host ("target;user name;password" a line) and exits 0 when all are right, 1 when
' not, 2 when the call is malformed.
Imports System.IO

Module Program
    Function Main(args() As String) As Integer
        If args.Length < 3 Then Return 2
        Dim accounts = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt")).
            Where(Function(l) l.Contains(";")).Select(Function(l) l.Split(New Char() {";"c}, 3)).ToList()
        Dim target = args(1)
        Dim valid = Function(user As String, password As String) accounts.Any(Function(a) String.Equals(a(0), target, StringComparison.OrdinalIgnoreCase) AndAlso
                                                                                  String.Equals(a(1), user, StringComparison.OrdinalIgnoreCase) AndAlso a(2) = password)
        If Not valid(args(2), Console.ReadLine()) Then Return 1
        If args.Length > 3 AndAlso Not valid(args(3), Console.ReadLine()) Then Return 1
        Return 0
    End Function
End Module
