#!/usr/bin/env bash
# Stand-in for what Windows holds for a user: makes FOLDER (a new temporary folder when none is
# given) a home folder with the current user's sound scheme in Mono's registry files, and a sound
# card: ALSA's default device writes what is played, as raw samples, to FOLDER/played.raw.
# Prints the folder's path.
set -e
stubs=$(cd "$(dirname "$0")" && pwd)
home=${1:-$(mktemp -d)}
mkdir -p "$home"
home=$(cd "$home" && pwd)
# Mono keeps key folders in lower case, with a key's values in values.xml.
scheme="$home/.mono/registry/CurrentUser/appevents/schemes/apps/.default"

event() {
  mkdir -p "$scheme/$1/.current"
  printf '<values>\n<value name=""\ntype="string">%s</value>\n</values>\n' "$2" > "$scheme/$1/.current/values.xml"
}

event systemasterisk "$stubs/asterisk.wav"
event systemexclamation "$stubs/exclamation.wav"
# Windows leaves the file empty for an event with no sound.
event mailbeep ""

cat > "$home/.asoundrc" <<EOF
pcm.!default {
  type file
  slave.pcm "null"
  file "$home/played.raw"
  format "raw"
}
EOF
echo "$home"
