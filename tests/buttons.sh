#!/usr/bin/env bash
# Starts the built program as the README does, clicks each of its five buttons in turn
# (at their places in FormMain.Designer.cs) and checks that each plays its own sound.
# Needs a display: the README runs it under xvfb-run.
cd "$(dirname "$0")/../src/SmartDeviceProject3/bin/Debug/net48" || exit 1
out=$(mktemp)
mono SmartDeviceProject3.exe >"$out" &
pid=$!
if ! window=$(timeout 60 xdotool search --sync --name "Fart Machine"); then
    echo "FAIL: the program did not start"; kill $pid; echo "0 passed, 1 failed"; exit 1
fi
passed=0 failed=0 y=34
for sound in normal high_pitch deep wet cheesy; do
    xdotool mousemove --window "$window" 117 $y click 1
    line=$((passed + failed + 1)) y=$((y + 51))
    for i in $(seq 50); do [ "$(wc -l < "$out")" -ge $line ] && break; sleep 0.1; done
    if sed -n "${line}p" "$out" | grep -q "^playing $sound.wav:"; then
        passed=$((passed + 1))
    else
        echo "FAIL: button $line did not play $sound.wav: $(sed -n "${line}p" "$out")"; failed=$((failed + 1))
    fi
done
kill $pid; rm -f "$out"
echo "$passed passed, $failed failed"
[ $failed -eq 0 ]
