#!/bin/sh
# Starts the Classic stand-in (stubs/ClassicStandIn) on 127.0.0.1:PORT, 5020 unless given, with its
# register file; where the user has no settings yet, points Classic 1, 2 and 3 at it first; then
# starts the monitor. Mono keeps the settings in a folder named after the exe's file:// URL.
cd "$(dirname "$0")/.." || exit 1
port=${1:-5020}
exe=$(pwd)/001_ClassicStatusMonitor3/src/bin/Debug/net48/ClassicStatusMonitor3.exe
dir=$HOME/.local/share/ClassicStatusMonitor3/ClassicStatusMonitor3.exe_Url_$(printf %s "file://$exe" | sha1sum | cut -c1-40)
if [ ! -f "$dir/user.config" ]; then
  mkdir -p "$dir"
  {
    echo '<?xml version="1.0" encoding="utf-8"?>'
    echo '<configuration><configSections><sectionGroup name="userSettings" type="System.Configuration.UserSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">'
    echo '<section name="ClassicStatusMonitor3.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089" allowExeDefinition="MachineToLocalUser" requirePermission="false" />'
    echo '</sectionGroup></configSections><userSettings><ClassicStatusMonitor3.My.MySettings>'
    for n in 1 2 3; do
      echo "<setting name=\"Classic${n}IP\" serializeAs=\"String\"><value>127.0.0.1</value></setting>"
      echo "<setting name=\"Classic${n}Port\" serializeAs=\"String\"><value>$port</value></setting>"
    done
    echo '</ClassicStatusMonitor3.My.MySettings></userSettings></configuration>'
  } > "$dir/user.config"
fi
mono stubs/ClassicStandIn/bin/Debug/net48/ClassicStandIn.exe "$port" stubs/ClassicStandIn/classic.txt &
standin=$!
sleep 1
mono "$exe"
kill $standin
