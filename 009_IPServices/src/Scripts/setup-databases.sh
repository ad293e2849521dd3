#!/bin/bash
# Database setup for a run on this machine: creates the service databases from the scripts beside
# this file (IPAdmin, IPForms, ALF, PRISATROProcessing, PRISATROUtilities; each script creates the
# database of its own name and is skipped when that database exists), then the demo agency
# database of account 999999 through the Database web service, as the program does for a new
# account: CreateAndPrefillNewDatabase (runs ipdbcreate.sql), InsertSupportingDatabases (the
# tblIPAccounts row) and UpdateDBAgencyInfoAccount. The demo uses server "IPA1", which the
# services' IPA1ConnectionString setting points at this machine.
# Env: IP_SQL_SERVER (default 127.0.0.1,$IP_SQL_PORT or 127.0.0.1,14330), IPSERVICES_URL (default
# http://127.0.0.1:${IPSERVICES_PORT:-8089}), IPSERVICES_DB_AUTH (the Database service's authentication GUID).
set -e
here="$(cd "$(dirname "$0")" && pwd)"
server="${IP_SQL_SERVER:-127.0.0.1,${IP_SQL_PORT:-14330}}"
url="${IPSERVICES_URL:-http://127.0.0.1:${IPSERVICES_PORT:-8089}}"
auth="${IPSERVICES_DB_AUTH:-00000000-0000-0000-0000-000000000000}"
export IP_SETUP_CONN="Data Source=$server;Initial Catalog=master;User Id=ipsetup;Password=ipsetup;"

# Runs each script batch by batch (a line holding only GO ends a batch) through Mono's SqlClient.
export IP_SETUP_SCRIPTS=""
for db in IPAdmin IPForms ALF PRISATROProcessing PRISATROUtilities; do
  IP_SETUP_SCRIPTS="$IP_SETUP_SCRIPTS$here/$db.sql;"
done
out="$(csharp -r:System.Data -e '
var conn = new System.Data.SqlClient.SqlConnection(System.Environment.GetEnvironmentVariable("IP_SETUP_CONN"));
conn.Open();
foreach (var file in System.Environment.GetEnvironmentVariable("IP_SETUP_SCRIPTS").Split(new char[] {(char)59}, System.StringSplitOptions.RemoveEmptyEntries)) {
    var name = System.IO.Path.GetFileNameWithoutExtension(file);
    var check = conn.CreateCommand();
    check.CommandText = "SELECT COUNT(1) FROM sys.databases WHERE name = @n";
    check.Parameters.AddWithValue("@n", name);
    if (System.Convert.ToInt32(check.ExecuteScalar()) > 0) { print(name + ": exists"); continue; }
    var batch = new System.Text.StringBuilder();
    foreach (var line in System.IO.File.ReadAllLines(file).Concat(new string[] {"GO"})) {
        if (line.Trim().ToUpper() != "GO") { batch.AppendLine(line); continue; }
        if (batch.ToString().Trim().Length > 0) { var cmd = conn.CreateCommand(); cmd.CommandText = batch.ToString(); cmd.ExecuteNonQuery(); }
        batch.Clear();
    }
    print(name + ": created");
}
var demo = conn.CreateCommand();
demo.CommandText = "USE IPAdmin; SELECT COUNT(1) FROM tblIPAccounts WHERE prisatroAccountNum = @a";
var account = demo.Parameters.AddWithValue("@a", "999999");
print("demo=" + demo.ExecuteScalar().ToString());
conn.Close();
')"
echo "$out" | grep -v '^demo='
demo="$(echo "$out" | sed -n 's/^demo=//p')"
[ -n "$demo" ] || exit 1
if [ "$demo" != "0" ]; then
  echo "demo account 999999: exists"
  exit 0
fi

soap() { # method, body elements
  curl -sS -f -H 'Content-Type: text/xml; charset=utf-8' -H "SOAPAction: \"http://servicehost.example/$1\"" \
    --data "<?xml version=\"1.0\" encoding=\"utf-8\"?><soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\"><soap:Body><$1 xmlns=\"http://servicehost.example/\"><strAuthenticate>$auth</strAuthenticate>$2</$1></soap:Body></soap:Envelope>" \
    "$url/Database.asmx" >/dev/null
}
db="<strServer>IPA1</strServer><strDBName>IP_IPDemo</strDBName>"
soap CreateAndPrefillNewDatabase "$db<strDBUser>IPDemo</strDBUser><strDBPass>IPDemo-pw1</strDBPass>"
soap InsertSupportingDatabases "$db<strDBUser>IPDemo</strDBUser><strDBPass>IPDemo-pw1</strDBPass><strFTPServer>ipftp.example</strFTPServer><strFTPUser>ipdemo</strFTPUser><strFTPPass>ipdemo-pw1</strFTPPass><strFTPDirectory>/ipdemo</strFTPDirectory><strPRISATROAccount>999999</strPRISATROAccount><strAgencyName>Demo Agency</strAgencyName><iUsers>5</iUsers><strStatus>Active</strStatus><strGUID>00000000-0000-0000-0000-000000000000</strGUID>"
soap UpdateDBAgencyInfoAccount "$db<strAgencyName>Demo Agency</strAgencyName><strAgencyID>999999</strAgencyID>"
echo "demo account 999999: created (database IP_IPDemo)"
