#!/usr/bin/env bash
# Starts QuariTro under the current DISPLAY together with the account web service's stand-in
# (stubs/HostService.vb): builds both, starts the stand-in on 127.0.0.1:8765, points the built
# program's QuariTro_com_quaritro_www_HostService setting at it, and stops it when the program ends.
set -e
cd "$(dirname "$0")"
dotnet build stubs/HostService.vbproj
dotnet build src/QuariTro.vbproj
mono stubs/bin/Debug/net48/HostService.exe http://127.0.0.1:8765/ &
trap "kill $!" EXIT
sed -i 's#<value>http://[^<]*/HostService.asmx</value>#<value>http://127.0.0.1:8765/IWS/HostService.asmx</value>#' src/bin/Debug/net48/QuariTro.exe.config
cd src/bin/Debug/net48
mono QuariTro.exe
