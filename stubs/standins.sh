#!/usr/bin/env bash
# Runs a command beside the stand-ins for the servers the app needs (see README): builds and starts
# the database and webhook stand-in (stubs/Server, 127.0.0.1:8099) and chrony (NTP, 127.0.0.1:123),
# sets what Mono needs here, runs the command, then ends the stand-ins it started.
# Usage: bash stubs/standins.sh <command...>
set -u
here=$(cd "$(dirname "$0")" && pwd)
run=$(mktemp -d)
dotnet build -v q -nologo "$here/Server" >"$run/build.log" 2>&1 || { cat "$run/build.log"; exit 1; }

# Main.Get_Time names the Windows zone id "GMT Standard Time" (UK); Mono here knows only IANA ids.
mkdir -p "$run/zoneinfo"
ln -s /usr/share/zoneinfo/Europe/London "$run/zoneinfo/GMT Standard Time"
export TZDIR="$run/zoneinfo"
# AdminMain writes "<folder>\Daily Report.pdf".
export MONO_IOMAP=all
# What the webhook stand-in printed, for the tests to read.
export WEBHOOK_LOG="$run/server.log"

pids=()
trap 'kill "${pids[@]}" 2>/dev/null; rm -rf "$run"' EXIT
mono "$here/Server/bin/Debug/net48/Server.exe" "$here/seed.json" > >(tee "$run/server.log") 2>&1 &
pids+=($!)
mkdir -p /tmp/pdm-standins
chronyd -x -d -f "$here/chrony.conf" >"$run/chrony.log" 2>&1 &
pids+=($!)
for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8099) 2>/dev/null && break; sleep 0.2; done

"$@"
