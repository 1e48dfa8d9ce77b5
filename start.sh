#!/bin/bash
# Starts the DMS server stand-in and the Navigator client against it, as a user would.
# Usage: ./start.sh [datafolder] [port]   (defaults: ~/.local/share/DmsNavigator/server-data, 8765)
# The stand-in refuses the seat-licence check, so the client ends at "All licences in use".
set -u
cd "$(dirname "$0")"
appdata="${XDG_DATA_HOME:-$HOME/.local/share}/DmsNavigator"
data="${1:-$appdata/server-data}"
port="${2:-8765}"
mkdir -p "$appdata" "$data"

mono bin/DmsServer.exe "$port" "$data" &
server=$!
trap 'kill $server 2>/dev/null' EXIT
for i in $(seq 50); do
  curl -s -o /dev/null -d "k~s~probe~" "http://127.0.0.1:$port/GetFileSize" 2>/dev/null && break
  sleep 0.2
done

# Client settings: server 127.0.0.1, secure legacy session, 3 web servers, staging.
printf '127.0.0.1\n1\n3\ntrue' > "$appdata/Serverlocation.ini"
# An empty VersionAPI keeps the updater offline.
printf '[CONFI_INFO]\nUpdaterConfigFileVersion=1\n[SERVER]\nVersionAPI=\n[RELEASES]\nUrl=\n' > "$appdata/Updater.ini"

# DorleVo's setting DmsServerAddress, read from the program's config file (application scope:
# Mono reads no user-scoped settings from an exe config).
config=bin/Navigator.exe.config
address="http://127.0.0.1:$port/"
if ! grep -q '<applicationSettings>' "$config"; then
  sed -i 's#<configuration>#<configuration>\n  <configSections>\n    <sectionGroup name="applicationSettings" type="System.Configuration.ApplicationSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">\n      <section name="DorleVo.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089" requirePermission="false" />\n    </sectionGroup>\n  </configSections>\n  <applicationSettings>\n    <DorleVo.My.MySettings>\n      <setting name="DmsServerAddress" serializeAs="String">\n        <value></value>\n      </setting>\n    </DorleVo.My.MySettings>\n  </applicationSettings>#' "$config"
fi
sed -i "/name=\"DmsServerAddress\"/{n;s#<value>.*</value>#<value>$address</value>#}" "$config"

# The client is made for UK dealers (dates day-first): Mono takes its culture from LANG. It runs
# from its own folder, as installed, where it finds DmsFormPrinter.exe.
export MONO_IOMAP=all LANG=en_GB.UTF-8
cd bin
if [ -z "${DISPLAY:-}" ]; then
  xvfb-run -a mono Navigator.exe
else
  mono Navigator.exe
fi
