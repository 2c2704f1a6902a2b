#!/usr/bin/env bash
# Starts ValviRa under Mono: ./valvira.sh for the setup screen, ./valvira.sh Export=True to export.
# At the first start it points the settings at this machine: the stand-in supplier files in stubs/,
# a working copy of the starting discount matrix, and a folder for the KFI file, all kept in
# $VALVIRA_HOME (default ~/ValviRa). What the user later changes on the Set up tab stays.
set -e
root=$(cd "$(dirname "$0")" && pwd)
exe="$root/src/bin/Debug/net48/ValviRa.exe"
[ -f "$exe" ] || dotnet build "$root/src/ValviRa.vbproj" -v q -nologo >&2
home=${VALVIRA_HOME:-$HOME/ValviRa}
mkdir -p "$home/config" "$home/kfi"
[ -f "$home/config/CynovikDiscMatrix.XML" ] || cp "$root/src/CynovikDiscMatrix.XML" "$home/config/"
hash=$(printf 'file://%s' "$(readlink -f "$exe")" | sha1sum | cut -c1-40)
settings="${XDG_DATA_HOME:-$HOME/.local/share}/ValviRa/ValviRa.exe_Url_$hash"
if [ ! -f "$settings/user.config" ]; then
  mkdir -p "$settings"
  setting() { printf '      <setting name="%s" serializeAs="String">\n        <value>%s</value>\n      </setting>\n' "$1" "$2"; }
  {
    echo '<?xml version="1.0" encoding="utf-8"?>'
    echo '<configuration>'
    echo '  <configSections>'
    echo '    <sectionGroup name="userSettings" type="System.Configuration.UserSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">'
    echo '      <section name="ValviRa.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089" allowExeDefinition="MachineToLocalUser" requirePermission="false" />'
    echo '    </sectionGroup>'
    echo '  </configSections>'
    echo '  <userSettings>'
    echo '    <ValviRa.My.MySettings>'
    setting StockMasterFile "$root/stubs/stkmasprc.txt"
    setting SPFile "$root/stubs/custspprcD20047.txt"
    setting DiscMatrixFile "$home/config/CynovikDiscMatrix.XML"
    setting CynovikSupplierCode HYDRA
    setting SPKFIFile "$home/kfi/CynovikSupplierSP.KFI"
    setting LookupStockCode False
    setting UseLocations True
    setting StockDPs 2
    setting ConfigPath "$home/config"
    echo '    </ValviRa.My.MySettings>'
    echo '  </userSettings>'
    echo '</configuration>'
  } > "$settings/user.config"
fi
MONO_IOMAP=all exec mono "$exe" "$@"
