#!/bin/sh
# Starts dnsmasq as the stand-in DNS blocklist server on 127.0.0.1:53 (see dnsmasq.conf).
dir=$(cd "$(dirname "$0")" && pwd)
pid=/tmp/dnsbl-dnsmasq.pid
[ -f $pid ] && kill "$(cat $pid)" 2>/dev/null && sleep 0.5
exec dnsmasq --conf-file="$dir/dnsmasq.conf" --pid-file=$pid
