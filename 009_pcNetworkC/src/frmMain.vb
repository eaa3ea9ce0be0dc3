Imports System.Data.SqlClient
Imports pcNetworkC.iptb
