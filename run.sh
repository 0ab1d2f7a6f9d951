#!/usr/bin/env bash
# Builds and starts ExpressPaste under Mono (run ./test.sh once first to install Mono).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src
exec mono src/bin/Debug/net48/ExpressPaste.exe
