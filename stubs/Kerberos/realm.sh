#!/usr/bin/env bash
# Stand-in for the Windows domain's sign-in service: a throwaway Kerberos realm (Debian's krb5-kdc)
# in one folder, so that SqlClient's integrated security (Kerberos through GSSAPI under Mono) can
# sign in to the SQL Server stand-in. Not a domain controller: one realm, one user, the service
# principals MSSQLSvc/<name>:PORT for the names 127.0.0.1 resolves to, a KDC on 127.0.0.1.
# Usage: realm.sh start FOLDER SQL_PORT [KDC_PORT]   prints the environment to use (eval it)
#        realm.sh stop FOLDER                        stops the KDC by its PID
set -euo pipefail
command=$1
folder=$(mkdir -p "$2" && cd "$2" && pwd)
realm=BACKEND.TEST
stop_kdc() {
  [ -f "$folder/kdc.pid" ] && kill "$(cat "$folder/kdc.pid")" 2>/dev/null || true
  rm -f "$folder/kdc.pid"
}
if [ "$command" = stop ]; then stop_kdc; exit 0; fi
sql_port=$3
kdc_port=${4:-8800}
export KRB5_CONFIG=$folder/krb5.conf KRB5_KDC_PROFILE=$folder/kdc.conf KRB5CCNAME=FILE:$folder/ccache
cat > "$KRB5_CONFIG" <<EOF
[libdefaults]
  default_realm = $realm
  dns_lookup_kdc = false
  dns_lookup_realm = false
  rdns = false
[realms]
  $realm = {
    kdc = 127.0.0.1:$kdc_port
  }
EOF
cat > "$KRB5_KDC_PROFILE" <<EOF
[kdcdefaults]
  kdc_listen = 127.0.0.1:$kdc_port
  kdc_tcp_listen = 127.0.0.1:$kdc_port
[realms]
  $realm = {
    database_name = $folder/principal
    key_stash_file = $folder/stash
    acl_file = $folder/kadm5.acl
  }
[logging]
  kdc = FILE:$folder/kdc.log
EOF
touch "$folder/kadm5.acl"
if [ ! -f "$folder/principal" ]; then
  kdb5_util create -s -r "$realm" -P "$(head -c 24 /dev/urandom | base64)" > /dev/null
fi
user=$(id -un)
kadmin.local -q "addprinc -randkey $user" > /dev/null 2>&1
for name in $(getent hosts 127.0.0.1 | cut -d' ' -f2- | tr -s ' \t' '\n'); do
  kadmin.local -q "addprinc -randkey MSSQLSvc/$name:$sql_port" > /dev/null 2>&1
done
rm -f "$folder/user.keytab"
kadmin.local -q "ktadd -k $folder/user.keytab $user" > /dev/null
stop_kdc
krb5kdc -P "$folder/kdc.pid"
kinit -k -t "$folder/user.keytab" "$user"
echo "export KRB5_CONFIG=$KRB5_CONFIG KRB5_KDC_PROFILE=$KRB5_KDC_PROFILE KRB5CCNAME=$KRB5CCNAME"
