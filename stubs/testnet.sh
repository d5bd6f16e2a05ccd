#!/usr/bin/env bash
# The test network: namespaces "pc" and "device" joined by a veth pair in 10.231.0.0/24, pc's only
# route leading into it. In "device" run the device stand-in (Device/, its log in $DEVICE_LOG) and
# the update stand-in (python3's web server on www/, as https://www.vendor.example, with a
# certificate made for the run that Mono trusts through a store of the run's own); $STUBS and
# $DEVICE_PID tell the tests where they are. COMMAND runs in "pc",
# where the host name resolves to pc's address; then it is all taken down again.
# Usage: stubs/testnet.sh [--second-adapter] COMMAND...
set -u
here=$(cd "$(dirname "$0")" && pwd)
second=0
if [ "${1:-}" = --second-adapter ]; then second=1; shift; fi
export STUBS=$here DEVICE_LOG=${DEVICE_LOG:-/tmp/quavalia-device.log}

down() {
  [ -n "${pids:-}" ] && kill $pids 2>/dev/null
  ip netns del pc 2>/dev/null
  ip netns del device 2>/dev/null
  rm -rf /etc/netns/pc ${certs:-}
}
down
trap down EXIT

ip netns add pc
ip netns add device
ip link add veth-pc type veth peer name veth-dev
ip link set veth-pc netns pc
ip link set veth-dev netns device
ip -n pc addr add 10.231.0.1/24 dev veth-pc
ip -n device addr add 10.231.0.2/24 dev veth-dev
# The update stand-in's address is apart from the device's, which IP-SETUP moves.
ip -n device addr add 10.231.9.3/32 dev lo
for ns in pc device; do ip -n $ns link set lo up; done
ip -n pc link set veth-pc up
ip -n device link set veth-dev up
# On-link default routes: every address pc sends to, the broadcast included, goes into the veth,
# and the device stays reachable wherever IP-SETUP moves it.
ip -n pc route add default dev veth-pc
ip -n device route add default dev veth-dev
if [ $second = 1 ]; then
  ip link add veth-pc2 type veth peer name veth-dev2
  ip link set veth-pc2 netns pc
  ip link set veth-dev2 netns device
  ip -n pc addr add 10.231.1.1/24 dev veth-pc2
  ip -n device addr add 10.231.1.2/24 dev veth-dev2
  ip -n pc link set veth-pc2 up
  ip -n device link set veth-dev2 up
fi
# The program reads the setup menu with Receive(buffer, ReceiveBufferSize) into a 100001-byte
# buffer; pc gets the 64 KiB TCP receive buffer that Windows gives, not Linux's 128 KiB.
ip netns exec pc sysctl -qw net.ipv4.tcp_rmem="4096 65536 6291456"
mkdir -p /etc/netns/pc
printf '127.0.0.1 localhost\n10.231.0.1 %s\n10.231.9.3 www.vendor.example\n' "$(hostname)" > /etc/netns/pc/hosts

ip netns exec device mono "$here/Device/bin/Debug/net48/Device.exe" veth-dev 10.231.0.2/24 > "$DEVICE_LOG" 2>&1 &
pids=$!
export DEVICE_PID=$!
certs=$(mktemp -d)
export XDG_CONFIG_HOME=$certs
openssl req -x509 -newkey rsa:2048 -nodes -days 2 -subj /CN=www.vendor.example \
  -addext subjectAltName=DNS:www.vendor.example -keyout "$certs/key.pem" -out "$certs/cert.pem" 2> /dev/null
cert-sync --quiet --user "$certs/cert.pem" > /dev/null
ip netns exec device python3 -c 'import functools, http.server, ssl, sys
server = http.server.HTTPServer(("10.231.9.3", 443), functools.partial(http.server.SimpleHTTPRequestHandler, directory=sys.argv[1]))
tls = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
tls.load_cert_chain(sys.argv[2] + "/cert.pem", sys.argv[2] + "/key.pem")
server.socket = tls.wrap_socket(server.socket, server_side=True)
server.serve_forever()' "$here/www" "$certs" > /dev/null 2>&1 &
pids="$pids $!"
for i in $(seq 60); do
  ip netns exec device ss -ltn | grep -q ':443 ' && ip netns exec device ss -ltn | grep -q ':9999 ' && break
  sleep 0.5
done
ip netns exec pc "$@"
