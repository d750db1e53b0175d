#!/bin/sh
# Runs the Core tests. DnsClient asks the servers in /etc/resolv.conf, so the tests run in a private mount
# namespace whose /etc/resolv.conf names only 127.0.0.1, where the tests' own DNS responder answers: no query
# reaches this machine's resolver. Building (and restoring) happens first, outside it. Needs root, as the
# WHOIS and DNS stand-ins listen on ports 43 and 53. Extra arguments go to dotnet test.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here" --nologo -v q
conf=$(mktemp)
trap 'rm -f "$conf"' EXIT
echo "nameserver 127.0.0.1" > "$conf"
unshare -m sh -c 'mount --bind "$1" /etc/resolv.conf && shift && exec dotnet test "$@"' sh "$conf" "$here" --no-build --nologo "$@"
