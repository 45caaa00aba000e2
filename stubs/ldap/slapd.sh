#!/bin/sh
# Starts (slapd.sh start) or stops (slapd.sh stop) the local directory server that stands in for
# Active Directory: OpenLDAP's slapd with slapd.conf and base.ldif, on ldap://127.0.0.1:3389/,
# its data in a new folder each start.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dir=${TMPDIR:-/tmp}/xal-ldap
case $1 in
start)
    rm -rf "$dir"
    mkdir -p "$dir"
    sed "s|@DIR@|$dir|g" "$here/slapd.conf" > "$dir/slapd.conf"
    /usr/sbin/slapadd -q -f "$dir/slapd.conf" -l "$here/base.ldif"
    /usr/sbin/slapd -f "$dir/slapd.conf" -h "ldap://127.0.0.1:3389/"
    ;;
stop)
    kill "$(cat "$dir/slapd.pid")"
    ;;
esac
