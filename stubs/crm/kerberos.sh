#!/bin/bash
# Stand-in for the Windows domain that a CRM 4.0 SQL Server needs for Integrated security (it can't
# be had here): a local MIT Kerberos realm LOCALTEST with its KDC on 127.0.0.1.
# Usage: kerberos.sh [folder] [sql-port] [kdc-port]  (defaults: stubs/crm/.krb 14330 18888)
# Prints the export lines for KRB5_CONFIG, KRB5CCNAME and KRB5_CLIENT_KTNAME: eval "$(bash kerberos.sh)"
set -e
DIR=$(realpath -m "${1:-$(dirname "$0")/.krb}")
SQLPORT=${2:-14330}
KDCPORT=${3:-18888}
[ -f "$DIR/kdc.pid" ] && kill "$(cat "$DIR/kdc.pid")" 2>/dev/null && sleep 0.5
rm -rf "$DIR" && mkdir -p "$DIR"
cat > "$DIR/krb5.conf" <<CONF
[libdefaults]
 default_realm = LOCALTEST
 dns_lookup_kdc = false
 dns_lookup_realm = false
 rdns = false
 dns_canonicalize_hostname = false
 udp_preference_limit = 1
[realms]
 LOCALTEST = {
  kdc = 127.0.0.1:$KDCPORT
 }
[domain_realm]
 localhost = LOCALTEST
 127.0.0.1 = LOCALTEST
CONF
cat > "$DIR/kdc.conf" <<CONF
[kdcdefaults]
 kdc_listen = 127.0.0.1:$KDCPORT
 kdc_tcp_listen = 127.0.0.1:$KDCPORT
[realms]
 LOCALTEST = {
  database_name = $DIR/principal
  key_stash_file = $DIR/stash
  acl_file = $DIR/kadm5.acl
 }
[logging]
 kdc = FILE:$DIR/kdc.log
CONF
export KRB5_CONFIG=$DIR/krb5.conf KRB5_KDC_PROFILE=$DIR/kdc.conf
{
  kdb5_util create -s -r LOCALTEST -P "$(head -c 24 /dev/urandom | base64)"
  kadmin.local -q "addprinc -pw $(head -c 24 /dev/urandom | base64) crmuser"
  kadmin.local -q "ktadd -k $DIR/client.keytab -norandkey crmuser"
  kadmin.local -q "addprinc -randkey MSSQLSvc/localhost:$SQLPORT"
  krb5kdc -P "$DIR/kdc.pid"
} >"$DIR/setup.log" 2>&1
echo "export KRB5_CONFIG=$DIR/krb5.conf"
echo "export KRB5CCNAME=FILE:$DIR/ccache"
echo "export KRB5_CLIENT_KTNAME=FILE:$DIR/client.keytab"
