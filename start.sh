#!/bin/bash
# Builds and starts the program, with the MQTT broker (Debian's mosquitto) on this machine.
set -e
cd "$(dirname "$0")"
dotnet build src -c Release -v q -nologo
pgrep -x mosquitto > /dev/null || mosquitto -d
cd src/bin/Release/net48
MONO_IOMAP=all mono 12TorviRix.exe
