#!/bin/sh
# Starts the Classic stand-in (stubs/ClassicStandIn) on 127.0.0.1:PORT, 5020 unless given, with its
# register file; where the user has no settings yet, writes them first, with Classic 1, 2 and 3
# pointed at it; then starts the monitor. Mono keeps the settings in a folder named after the exe's
# file:// URL.
cd "$(dirname "$0")/.." || exit 1
port=${1:-5020}
exe=$(pwd)/ClassicStatusMonitor3/src/bin/Debug/net48/ClassicStatusMonitor3.exe
dir=$HOME/.local/share/ClassicStatusMonitor3/ClassicStatusMonitor3.exe_Url_$(printf %s "file://$exe" | sha1sum | cut -c1-40)
if [ ! -f "$dir/user.config" ]; then
  mkdir -p "$dir"
  {
    echo '<?xml version="1.0" encoding="utf-8"?>'
    echo '<configuration><configSections><sectionGroup name="userSettings" type="System.Configuration.UserSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">'
    echo '<section name="ClassicStatusMonitor3.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089" allowExeDefinition="MachineToLocalUser" requirePermission="false" />'
    echo '</sectionGroup></configSections><userSettings><ClassicStatusMonitor3.My.MySettings>'
    # Every setting is written, at its default value but for the addresses: Mono saves a setting
    # that still holds its default as an empty value, which the next start can't read.
    awk -v port="$port" '/DefaultSettingValueAttribute\(/ { match($0, /DefaultSettingValueAttribute\("[^"]*"\)/); v = substr($0, RSTART + 30, RLENGTH - 32) }
      /Public Property/ { n = $3; sub(/\(\).*/, "", n); if (n ~ /^Classic[123]IP$/) v = "127.0.0.1"; if (n ~ /^Classic[123]Port$/) v = port
        print "<setting name=\"" n "\" serializeAs=\"String\"><value>" v "</value></setting>" }' ClassicStatusMonitor3/src/My/Settings.Designer.vb
    echo '</ClassicStatusMonitor3.My.MySettings></userSettings></configuration>'
  } > "$dir/user.config"
fi
mono stubs/ClassicStandIn/bin/Debug/net48/ClassicStandIn.exe "$port" stubs/ClassicStandIn/classic.txt &
standin=$!
sleep 1
mono "$exe"
kill $standin
