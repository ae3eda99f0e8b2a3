#!/bin/sh
# Stand-in for the maker's web and mail server (MakerServer.vb): builds it and runs a command where the program's
# hidden host names reach it. The command runs in a new network namespace (unshare -n -m, root) whose resolver is a
# dnsmasq answering every name with 127.0.0.1 (bind-mounted resolv.conf); the server listens there on ports 80 and
# 25, and Mono trusts its certificate authority, made once in stubs/server/bin (cert-sync --user: the user's Mono
# trust list then holds this one certificate; the machine's list stays as it is). Server and dnsmasq end with the
# command. The update folder gets zxing.dll (ZXing.Net), which the program downloads for its QR codes.
# Usage: stubs/server/start.sh <update-folder> -- <command ...>
#   MAKER_DATA: the server's data folder (default /tmp/makerserver), exported to the command; server.log is there.
set -e
[ $# -ge 3 ] && [ "$2" = "--" ] || { echo "usage: $0 <update-folder> -- <command ...>" >&2; exit 2; }
hier=$(cd "$(dirname "$0")" && pwd)
update=$(cd "$1" && pwd)
shift 2
export MAKER_DATA="${MAKER_DATA:-/tmp/makerserver}"
mkdir -p "$MAKER_DATA"
MAKER_DATA=$(cd "$MAKER_DATA" && pwd)
dotnet build -nologo -v q "$hier/MakerServer.vbproj" -o "$hier/bin/net48" >&2
# The QR code library the program downloads (zxing.dll of the NuGet package ZXing.Net, restored by the build)
cp "$hier/bin/net48/zxing.dll" "$update/"
if [ ! -f "$hier/bin/ca.crt" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=MakerServer stand-in CA $(openssl rand -hex 4)" \
    -keyout "$hier/bin/ca.key" -out "$hier/bin/ca.crt" 2>/dev/null
fi
cert-sync --quiet --user "$hier/bin/ca.crt"
printf 'nameserver 127.0.0.1\n' > "$MAKER_DATA/resolv.conf"
exec unshare -n -m sh -c '
  ip link set lo up
  mount --bind "$MAKER_DATA/resolv.conf" /etc/resolv.conf
  dnsmasq --no-resolv --no-hosts --address=/#/127.0.0.1 --listen-address=127.0.0.1 --bind-interfaces \
    --user=root --pid-file="$MAKER_DATA/dnsmasq.pid"
  : > "$MAKER_DATA/server.log"
  mono "$0/net48/MakerServer.exe" "$1" "$MAKER_DATA" "$0" > "$MAKER_DATA/server.log" 2>&1 &
  server=$!
  i=0
  until grep -q "MakerServer listening" "$MAKER_DATA/server.log" 2>/dev/null; do
    i=$((i + 1)); [ $i -lt 200 ] || { cat "$MAKER_DATA/server.log" >&2; exit 1; }; sleep 0.1
  done
  shift
  unset http_proxy https_proxy HTTP_PROXY HTTPS_PROXY no_proxy NO_PROXY
  rc=0; "$@" || rc=$?
  kill $server "$(cat "$MAKER_DATA/dnsmasq.pid")" 2>/dev/null || true
  exit $rc' "$hier/bin" "$update" "$@"
