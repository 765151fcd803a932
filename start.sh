#!/bin/bash
# Builds and starts the program, with the MQTT broker (Debian's mosquitto) and the serial
# stand-in for the jig's controllers (stubs/jig, files in /tmp/jig) on this machine.
set -e
cd "$(dirname "$0")"
root="$PWD"
dotnet build src -c Release -v q -nologo
pgrep -x mosquitto > /dev/null || mosquitto -d
python3 stubs/jig/jig.py /tmp/jig &
jig=$!
trap 'kill $jig' EXIT
cd src/bin/Release/net48
MONO_IOMAP=all MONO_CONFIG="$root/stubs/jig/mono.config" mono 12TorviRix.exe
