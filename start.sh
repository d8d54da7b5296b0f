#!/usr/bin/env bash
# Builds Tvm and starts it from its own folder, with the channel server stand-in on this machine.
set -e
cd "$(dirname "$0")"
kanal2="$PWD/stubs/kanal2"
[ -f "$kanal2/ornek.mp4" ] || ffmpeg -loglevel error -f lavfi -i testsrc=duration=60:size=320x240 -f lavfi -i sine=duration=60 -movflags +faststart "$kanal2/ornek.mp4"
dotnet build src
python3 -m http.server 8000 --bind 127.0.0.1 -d "$kanal2" & trap "kill $!" EXIT
cd src/bin/Debug/net48
sed -i 's#http://channels.example/kanal2/#http://127.0.0.1:8000/#' WindowsApplication1.exe.config
MONO_IOMAP=all mono WindowsApplication1.exe
