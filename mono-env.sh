# Sourced by start.sh and tests/run.sh: what the program expects of Windows, given to Mono.
# Paths with backslashes work as they are; the Windows time zone names the program asks for are found among the
# system's zones (TZDIR: the system's zones and a link for each such name).
export MONO_IOMAP=all
TZDIR=$(mktemp -d)
for zone in /usr/share/zoneinfo/*; do ln -s "$zone" "$TZDIR/"; done
ln -s /usr/share/zoneinfo/America/Los_Angeles "$TZDIR/Pacific Standard Time"
export TZDIR
