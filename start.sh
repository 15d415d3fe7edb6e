#!/usr/bin/env bash
# Starts the stand-ins of stubs/ (SQL Server on 127.0.0.1:1433, the SMS gateway as a proxy on
# 127.0.0.1:8888), makes Mono trust the gateway's CA in a scratch store under run/, then runs the
# DorleNix service in the foreground under mono-service until Ctrl+C.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build BackEnd.slnx
run=$PWD/run
mkdir -p "$run"
rm -rf "$run/config" "$run/SmsGatewayCA.crt"
trap 'kill $(jobs -p) 2>/dev/null' EXIT
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 1433 --db "$run/Sms.sqlite" 001_DorleNix/src/SmsSchema.sql &
dotnet stubs/SmsGateway/bin/Debug/net10.0/SmsGateway.dll --port 8888 --ca "$run/SmsGatewayCA.crt" &
while [ ! -s "$run/SmsGatewayCA.crt" ]; do sleep 0.2; done
export XDG_CONFIG_HOME=$run/config
cert-sync --quiet --user "$run/SmsGatewayCA.crt"
cd 001_DorleNix/src/bin/Debug/net48
MONO_IOMAP=all http_proxy=http://127.0.0.1:8888 https_proxy=http://127.0.0.1:8888 \
    mono-service --no-daemon -l:"$run/DorleNix.lock" -d:. DorleNix.exe
